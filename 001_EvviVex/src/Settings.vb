' Copies every My.Settings value except DataConnectionString to settings.xml in the current
' working directory, and reads that file back into My.Settings. Export writes one element per
' setting under a Settings root, each with a Type attribute holding the .NET type name and a Value
' attribute holding text. Import reads those two attributes, converts Value according to the Type
' name, assigns the result by element name, and saves once at the end. The password is stored as
' Base64 of its UTF-8 bytes and a color as its ToString text, and import undoes both. Errors from
' either routine go to err.Trap.
Imports ADODB
Public Class Settings

    ' all handled routines for the Settings module
    Dim err As New ErrorWriter

    ''' <summary>
    ''' Any existing settings.xml is removed and rebuilt from scratch, so an export replaces an
    ''' earlier one rather than extending it.
    ''' </summary>
    Public Sub ExportMySettings()

        Dim saveDialog As New SaveFileDialog

        Try

            Dim mySettingsFile As String = "settings.xml"

            If System.IO.File.Exists(mySettingsFile) Then
                System.IO.File.Delete(mySettingsFile)
            End If

            If mySettingsFile <> Nothing Then

                ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
                Dim mySettingsWriter As New System.Xml.XmlTextWriter(mySettingsFile, Nothing)

                With mySettingsWriter

                    .WriteStartDocument()
                    .WriteComment("AldeRia Help Desk Settings Export")
                    ' Import ignores both comments, because it only reacts to element nodes.
                    .WriteComment(DateTime.Now)
                    .WriteStartElement("Settings")

                    ' Store each setting as a child of the root element.
                    For Each p As Configuration.SettingsProperty In Global.EvviVex.My.MySettings.Default.Properties

                        ' The connection string is never written to the file.
                        If p.Name = "DataConnectionString" Then
                            Continue For
                        End If

                        ' The element name is the setting name, and import uses it as the key into
                        ' My.Settings.
                        .WriteStartElement(p.Name)

                        Select Case p.Name
                            Case "password"
                                ' PropertyType.ToString gives full names such as System.String or
                                ' System.Int32, which are exactly the strings the import Select
                                ' Case compares.
                                .WriteAttributeString("Type", p.PropertyType.ToString)

                                Dim sValue As String = CStr(My.Settings(p.Name))
                                Dim utf8bytes As Byte()
                                utf8bytes = System.Text.Encoding.UTF8.GetBytes(sValue)
                                ' Base64 only changes the form of the text: for example, "abc"
                                ' becomes "YWJj", and import decodes it back.
                                sValue = Convert.ToBase64String(utf8bytes)

                                .WriteAttributeString("Value", sValue)
                            Case "selectedRowColor"
                                ' Color.ToString gives text like "Color [Red]"; import converts the
                                ' name in the brackets back.
                                .WriteAttributeString("Type", "System.Drawing.Color")
                                ' For a named color such as Red, this writes "Color [Red]".
                                .WriteAttributeString("Value", My.Settings(p.Name).ToString)
                            Case Else
                                .WriteAttributeString("Type", p.PropertyType.ToString)
                                ' CStr turns Booleans into "True" or "False" and numbers into
                                ' text, which import turns back with CBool, CInt or CDbl.
                                .WriteAttributeString("Value", CStr(My.Settings(p.Name)))
                        End Select

                        .WriteEndElement()

                    Next

                    .WriteEndElement()
                    .WriteEndDocument()
                    .Close()

                End With

            End If

        Catch ex As Exception
            ' Any failure ends the export and is handed to err.Trap.
            err.Trap(ex, CStr(False), False, Nothing, Nothing)
        Finally
            saveDialog.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens when the file is missing or empty. Save runs only after the whole file is
    ''' read, so an exception midway leaves earlier assignments in memory but unsaved.
    ''' </summary>
    Public Sub ImportMySettings()

        Dim mySettingsReader As Xml.XmlTextReader = Nothing

        Try

            Dim mySettingsFile As String = "settings.xml"

            If mySettingsFile <> Nothing And System.IO.File.Exists(mySettingsFile) Then

                Dim f As New IO.FileInfo(mySettingsFile)

                If f.Length > 0 Then

                    mySettingsReader = New Xml.XmlTextReader(mySettingsFile)
                    ' With no resolver, the reader does not fetch external resources the file
                    ' refers to.
                    mySettingsReader.XmlResolver = Nothing

                    With mySettingsReader

                        ' Only element nodes are handled: the root Settings element is passed
                        ' over, and every other element name is treated as a setting name.
                        Do While mySettingsReader.Read()
                            If .NodeType = Xml.XmlNodeType.Element Then

                                Dim setting As String = .Name

                                Select Case setting
                                    Case "Settings"
                                        '--- do nothing this time thru
                                    Case "password"
                                        ' After the attribute loop, type and value hold the
                                        ' attribute texts, or stay Nothing when an attribute is
                                        ' absent.
                                        Dim type As String = Nothing
                                        Dim value As Object = Nothing

                                        ' Read the attributes.
                                        Do While .MoveToNextAttribute()
                                            If .Name = "Type" Then
                                                type = .Value
                                            End If
                                            If .Name = "Value" Then
                                                value = .Value
                                            End If
                                        Loop

                                        Select Case type
                                            Case "System.String"
                                                ' Text "True" or "False" first becomes a Boolean;
                                                ' any other text stays a string.
                                                If (value = "True" Or value = "False") Then
                                                    value = CBool(value)
                                                Else
                                                    value = CStr(value)
                                                End If
                                                Try
                                                    Dim sValue As String
                                                    Dim encodedBytes() As Byte
                                                    ' Decoding reverses the export: "YWJj" gives bytes
                                                    ' 97, 98, 99, which read as UTF-8 "abc". Text that
                                                    ' is not valid Base64 throws, and the catch keeps
                                                    ' the value as it was read.
                                                    encodedBytes = System.Convert.FromBase64String(CStr(value))
                                                    sValue = System.Text.Encoding.UTF8.GetString(encodedBytes)
                                                    value = sValue
                                                Catch ex As Exception

                                                End Try
                                            Case "System.Drawing.Color"
                                                Try
                                                    ' CObj does no conversion here, so the text is kept
                                                    ' as read.
                                                    value = CObj(value)
                                                Catch ex As Exception
                                                End Try
                                            Case "System.Boolean"
                                                Try
                                                    value = CBool(value)
                                                Catch ex As Exception
                                                End Try
                                            Case "System.Int32"
                                                Try
                                                    value = CInt(value)
                                                Catch ex As Exception
                                                End Try
                                            Case "System.Double"
                                                Try
                                                    value = CDbl(value)
                                                Catch ex As Exception
                                                End Try
                                        End Select

                                        ' Set it.
                                        Select Case setting
                                            Case "ShowDscRates", "NoChargeCOD"
                                            Case Else
                                                Try
                                                    My.Settings(setting) = value
                                                Catch ex As Exception

                                                End Try
                                        End Select

                                    Case Else
                                        Dim type As String = Nothing
                                        Dim value As Object = Nothing

                                        ' Read the attributes.
                                        Do While .MoveToNextAttribute()
                                            If .Name = "Type" Then
                                                type = .Value
                                            End If
                                            If .Name = "Value" Then
                                                value = .Value
                                            End If
                                        Loop

                                        Select Case type
                                            Case "System.Drawing.Color"
                                                Try
                                                    ' Export wrote "Color [Red]"; removing "Color [" and
                                                    ' the trailing "]" leaves "Red", which the Color
                                                    ' converter turns into Color.Red. Text it cannot
                                                    ' parse throws, and value stays the raw string.
                                                    value = System.ComponentModel.TypeDescriptor.GetConverter(GetType(System.Drawing.Color)).ConvertFromInvariantString(CStr(value).Replace("Color [", "").TrimEnd("]"c))
                                                Catch ex As Exception
                                                End Try
                                            Case "System.String"
                                                ' This is the same True/False check as for the
                                                ' password, but without Base64 decoding.
                                                If (value = "True" Or value = "False") Then
                                                    value = CBool(value)
                                                Else
                                                    value = CStr(value)
                                                End If
                                            Case "System.Boolean"
                                                Try
                                                    value = CBool(value)
                                                Catch ex As Exception
                                                End Try
                                            Case "System.Int32"
                                                Try
                                                    ' CInt rounds fractions and throws on non-numeric or
                                                    ' out-of-range text; on failure, value stays text.
                                                    value = CInt(value)
                                                Catch ex As Exception
                                                End Try
                                            Case "System.Double"
                                                Try
                                                    value = CDbl(value)
                                                Catch ex As Exception
                                                End Try
                                        End Select

                                        ' Set it.
                                        Select Case setting
                                            ' These two settings are never taken from the file, so
                                            ' they keep their current values after an import.
                                            Case "ShowDscRates", "NoChargeCOD"
                                                Continue Do
                                            Case Else
                                                ' A failed assignment, such as an unknown setting
                                                ' name or a value of the wrong type, is dropped, and
                                                ' the import goes on with the next element.
                                                Try
                                                    My.Settings(setting) = value
                                                Catch ex As Exception

                                                End Try
                                        End Select

                                End Select

                            End If
                        Loop

                        ' Close the XmlTextReader.
                        .Close()

                    End With

                    ' Saving happens once after the loop, so all imported values are persisted
                    ' together.
                    My.Settings.Save()

                End If

            End If

        Catch ex As Exception
            ' Errors outside the per-value catches, such as malformed XML, end the import here and
            ' skip Save.
            err.Trap(ex, "Import Settings", False, Nothing, Nothing)
        Finally
            ' This runs on every path, closing the reader when an exception left it open.
            If mySettingsReader IsNot Nothing Then
                mySettingsReader.Close()
            End If
        End Try

    End Sub

End Class
