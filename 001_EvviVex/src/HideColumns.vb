''' <summary>
''' Lets the user choose which grid columns stay visible, and stores the hidden ones as a
''' comma-separated list of column names in My.Settings.hideColumns. On load, resetForm checks the
''' form's direct-child checkboxes, getSettings unchecks the box for each stored name, and setTheme
''' recolours the form when the theme setting is "dark". OK rebuilds the list from the unchecked
''' boxes in saveSettings, saves it and closes with DialogResult.OK. Cancel closes without writing
''' anything. Reset only changes what is on screen until OK is pressed.
''' </summary>
Public Class HideColumns

    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Only re-checks boxes on screen; the stored list changes only if OK is pressed
        ' afterwards.
        resetForm()
    End Sub

    Private Sub HideColumns_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resetting before getSettings matters: getSettings only ever unchecks, so any column not
        ' in the stored list must already start checked.
        resetForm()
        getSettings()
        ' Any other theme value leaves the designer colours in place.
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub

    Private Sub resetForm()
        ' Call Number = CallNumberDataGridViewTextBoxColumn
        ' Product = prodDataGridViewTextBoxColumn
        ' Severity = SEVDataGridViewTextBoxColumn
        ' Customer Name = CusnameDataGridViewTextBoxColumn
        ' Abstract = ABSTRACTDataGridViewTextBoxColumn
        ' Files = docs
        ' New Call = newcall
        ' Busy = fupind
        ' SCID = SCIDDataGridViewTextBoxColumn
        ' Customer Contact = CUSCONDataGridViewTextBoxColumn
        ' Call Type = caltyp
        ' Last Updated by = LastUpdate
        ' Update Time = LstUpdt
        ' Open Date = CHDOPN
        ' Target Date 
        ' Due Date
        ' Message Board
        ' Documentation
        ' Product Category

        For Each c As Control In Me.Controls
            ' Only direct children of the form are visited, so checkboxes placed inside a
            ' container such as GroupBox1 are not reached by this loop.
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).CheckState = CheckState.Checked
            End If
        Next
    End Sub

    Private Sub getSettings()
        ' we have to loop through the controls on the form.
        ' so, from the settings string, split sub strings on ,
        ' and then loop through the sub strings, do a select case
        ' compare the sub string to somthing on the form that we know
        ' will be a control.  DO NOT USE THE INDEX as that can change
        ' based on the screen resolution.  (scaling can change based
        ' on resolution.)
        Dim hc As String = My.Settings.hideColumns
        ' A VB String compared with = Nothing is true for both Nothing and "", so an empty or
        ' missing setting leaves every box as resetForm left it.
        If hc = Nothing Then
            Exit Sub
        End If
        ' Names must match a Case label's text exactly. For example, "docs,caltyp" unchecks
        ' CheckFiles and CheckCallType. A name with a stray space such as " caltyp", or an unknown
        ' name, matches no Case and is ignored.
        Dim hcArray() As String = hc.Split(","c)
        Dim hide As String
        For Each hide In hcArray
            Select Case hide
                Case "newcall"
                    CheckNewCall.Checked = False
                Case "docs"
                    CheckFiles.Checked = False
                Case "fupind"
                    CheckBusy.Checked = False
                Case "SCIDDataGridViewTextBoxColumn"
                    CheckSCID.Checked = False
                Case "CUSCONDataGridViewTextBoxColumn"
                    CheckCustCon.Checked = False
                Case "caltyp"
                    CheckCallType.Checked = False
                Case "LastUpdate"
                    CheckLstUpdBy.Checked = False
                Case "LstUpdt"
                    CheckLstUpdDt.Checked = False
                Case "CHDOPN"
                    CheckOpenDate.Checked = False
                Case "TargetDate"
                    CheckTargetDate.Checked = False
                Case "DueDate"
                    CheckDueDate.Checked = False
                Case "MsgBoardText"
                    CheckMsg.Checked = False
                Case "DocText"
                    CheckDoc.Checked = False
                Case "prodCat"
                    CheckProdCat.Checked = False
                Case "openedBy"
                    CheckOpenedBy.Checked = False
                Case "devQTR"
                    CheckDevQtr.Checked = False
            End Select
        Next
    End Sub

    Private Sub saveSettings()
        ' need to string together the fields which will not be seen.
        ' i.e. not CheckBox.Checked = True
        Dim hide As String = Nothing
        If hide = Nothing Then
            ' Worked case: if CheckFiles is checked but CheckNewCall and CheckBusy are not, this
            ' block adds nothing, the next adds "newcall", and the third sees a non-empty string
            ' and adds ",fupind". The result is "newcall,fupind".
            If CheckFiles.Checked = False Then
                hide = hide & "docs"
            End If
        Else
            If CheckFiles.Checked = False Then
                hide = hide & ",docs"
            End If
        End If

        ' The block order fixes the order of names in the stored string; getSettings does not
        ' depend on that order.
        If hide = Nothing Then
            If CheckNewCall.Checked = False Then
                hide = hide & "newcall"
            End If
        Else
            If CheckNewCall.Checked = False Then
                hide = hide & ",newcall"
            End If
        End If

        If hide = Nothing Then
            If CheckBusy.Checked = False Then
                hide = hide & "fupind"
            End If
        Else
            If CheckBusy.Checked = False Then
                hide = hide & ",fupind"
            End If
        End If

        ' This and the next block store the full grid column names, while most other entries use
        ' short names. The text written here must stay identical to the matching Case label in
        ' getSettings.
        If hide = Nothing Then
            If CheckSCID.Checked = False Then
                hide = hide & "SCIDDataGridViewTextBoxColumn"
            End If
        Else
            If CheckSCID.Checked = False Then
                hide = hide & ",SCIDDataGridViewTextBoxColumn"
            End If
        End If

        If hide = Nothing Then
            If CheckCustCon.Checked = False Then
                hide = hide & "CUSCONDataGridViewTextBoxColumn"
            End If
        Else
            If CheckCustCon.Checked = False Then
                hide = hide & ",CUSCONDataGridViewTextBoxColumn"
            End If
        End If

        If hide = Nothing Then
            If CheckCallType.Checked = False Then
                hide = hide & "caltyp"
            End If
        Else
            If CheckCallType.Checked = False Then
                hide = hide & ",caltyp"
            End If
        End If

        If hide = Nothing Then
            If CheckLstUpdBy.Checked = False Then
                hide = hide & "LastUpdate"
            End If
        Else
            If CheckLstUpdBy.Checked = False Then
                hide = hide & ",LastUpdate"
            End If
        End If

        If hide = Nothing Then
            If CheckLstUpdDt.Checked = False Then
                hide = hide & "LstUpdt"
            End If
        Else
            If CheckLstUpdDt.Checked = False Then
                hide = hide & ",LstUpdt"
            End If
        End If

        If hide = Nothing Then
            If CheckOpenDate.Checked = False Then
                hide = hide & "CHDOPN"
            End If
        Else
            If CheckOpenDate.Checked = False Then
                hide = hide & ",CHDOPN"
            End If
        End If

        If hide = Nothing Then
            If CheckTargetDate.Checked = False Then
                hide = hide & "TargetDate"
            End If
        Else
            If CheckTargetDate.Checked = False Then
                hide = hide & ",TargetDate"
            End If
        End If

        If hide = Nothing Then
            If CheckDueDate.Checked = False Then
                hide = hide & "DueDate"
            End If
        Else
            If CheckDueDate.Checked = False Then
                hide = hide & ",DueDate"
            End If
        End If

        If hide = Nothing Then
            If CheckMsg.Checked = False Then
                hide = hide & "MsgBoardText"
            End If
        Else
            If CheckMsg.Checked = False Then
                hide = hide & ",MsgBoardText"
            End If
        End If

        If hide = Nothing Then
            If CheckDoc.Checked = False Then
                hide = hide & "DocText"
            End If
        Else
            If CheckDoc.Checked = False Then
                hide = hide & ",DocText"
            End If
        End If

        If hide = Nothing Then
            If CheckProdCat.Checked = False Then
                hide = hide & "prodCat"
            End If
        Else
            If CheckProdCat.Checked = False Then
                hide = hide & ",prodCat"
            End If
        End If

        If hide = Nothing Then
            If CheckOpenedBy.Checked = False Then
                hide = hide & "openedBy"
            End If
        Else
            If CheckOpenedBy.Checked = False Then
                hide = hide & ",openedBy"
            End If
        End If

        ' Any new column needs a block here and a matching Case in getSettings, or its hidden
        ' state will not survive a reload.
        If hide = Nothing Then
            If CheckDevQtr.Checked = False Then
                hide = hide & "devQTR"
            End If
        Else
            If CheckDevQtr.Checked = False Then
                hide = hide & ",devQTR"
            End If
        End If

        ' When every box is checked, hide is still Nothing and that is what gets stored, which
        ' getSettings reads as "hide nothing". Save writes the setting so it persists to the next
        ' run.
        With My.Settings
            .hideColumns = hide
            .Save()
        End With
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        saveSettings()
        ' Setting DialogResult on a form shown with ShowDialog closes it and hands OK back to the
        ' caller, after the settings have already been saved.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ' Closes without calling saveSettings, so any box changes made in this session are
        ' discarded.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


    '================================================================================
    '   setTheme - Sets the theme
    '================================================================================
    Private Sub setTheme()
        Dim helper As New helper
        ' Element 3 of the returned array is passed to Color.FromName as the foreground colour
        ' name.
        Dim tColor() As String = helper.getThemeColors("dark")

        ' The background is the fixed RGB value 37,37,38, not one of the helper's colours.
        Me.BackColor = Color.FromArgb(37, 37, 38)
        For Each c As Control In Me.Controls  'check all control subs
            c.BackColor = Color.FromArgb(37, 37, 38)
            c.ForeColor = Color.FromName(tColor(3))
            ' For a GroupBox child, the inner body recolours all of that GroupBox's children once
            ' per child it contains. The outcome is the same as doing it once, just repeated.
            ' Controls nested deeper than that are not reached.
            For Each sc As Control In c.Controls 'nested controls (datagridview for instance)
                If c.GetType Is GetType(GroupBox) Then
                    For Each sc2 As Control In c.Controls 'groupbox controls
                        sc2.BackColor = Color.FromArgb(37, 37, 38)
                        sc2.ForeColor = Color.FromName(tColor(3))
                    Next
                End If
            Next
        Next

        ' Recolours GroupBox1's children directly, so they are themed wherever GroupBox1 sits in
        ' the control tree, even where the loop above did not reach them.
        For Each c As Control In GroupBox1.Controls
            c.BackColor = Color.FromArgb(37, 37, 38)
            c.ForeColor = Color.FromName(tColor(3))
        Next

    End Sub
End Class
