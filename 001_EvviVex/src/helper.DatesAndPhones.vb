Imports System.Data.OleDb

Partial Public Class helper

    ''' <summary>
    ''' Turns a numeric IBM i date, YYYYMMDD (CYYMMDD is read as well), into "yyyy-MM-dd" text in the
    ''' current culture's calendar, which Date.Parse and CDate read back under any culture. Zero means
    ''' no date and gives Nothing.
    ''' </summary>
    Public Shared Function DecodeDate(numDate)
        Dim d As Long = CLng(numDate)
        If d = 0 Then Return Nothing
        If d < 10000000 Then d += 19000000
        Return New Date(CInt(d \ 10000), CInt(d \ 100 Mod 100), CInt(d Mod 100)).ToString("yyyy-MM-dd")
    End Function

    ''' <summary>
    ''' Turns a numeric HHMMSS time into "HH:mm:ss" text, e.g. 93015 gives "09:30:15".
    ''' </summary>
    Public Shared Function DecodeTime(numTime)
        Dim t As Long = CLng(numTime)
        Return String.Format("{0:00}:{1:00}:{2:00}", t \ 10000, t \ 100 Mod 100, t Mod 100)
    End Function

    ''' <summary>
    ''' Turns a Julian date, YYYYDDD (CYYDDD is read as well), into a Date: 2024075 gives 15 March 2024.
    ''' </summary>
    Public Shared Function Julian2Gregorian(prbnbr, julian)
        Dim j As Long = CLng(julian)
        Dim y As Long = j \ 1000
        If y < 1000 Then y += 1900
        Return New Date(CInt(y), 1, 1).AddDays(j Mod 1000 - 1)
    End Function

    ''' <summary>
    ''' Reads DB2 timestamp text "yyyy-MM-dd-HH.mm.ss.ffffff" (a leading blank is allowed) into a Date.
    ''' </summary>
    Public Shared Function decodeSystemTimestamp(ts)
        If TypeOf ts Is Date Then Return ts
        Dim s As String = Trim(ts)
        Dim d As New Date(CInt(s.Substring(0, 4)), CInt(s.Substring(5, 2)), CInt(s.Substring(8, 2)), CInt(s.Substring(11, 2)), CInt(s.Substring(14, 2)), CInt(s.Substring(17, 2)))
        If s.Length > 20 Then d = d.AddTicks(CLng(s.Substring(20).PadRight(7, "0"c).Substring(0, 7)))
        Return d
    End Function

    ''' <summary>
    ''' A comment's DB2 timestamp text as the local date and time shown in its header line.
    ''' </summary>
    Public Shared Function DDate(ts As String)
        Return CStr(decodeSystemTimestamp(ts))
    End Function

    ''' <summary>
    ''' Ten digits become "(999) 999-9999", the form CUSPHN holds; anything else is returned as given.
    ''' </summary>
    Public Shared Function cPhone(phone)
        Dim d As String = dPhone(phone)
        If d.Length = 10 Then Return String.Format("({0}) {1}-{2}", d.Substring(0, 3), d.Substring(3, 3), d.Substring(6))
        Return phone
    End Function

    ''' <summary>
    ''' Keeps only the digits of a phone number: "(555) 123-4567" gives "5551234567".
    ''' </summary>
    Public Shared Function dPhone(phone)
        Return Text.RegularExpressions.Regex.Replace(CStr(phone), "[^0-9]", "")
    End Function

    ''' <summary>
    ''' Adds to parts one row per PTF object of the call on the vendor system, by the table's column
    ''' names. Text is trimmed and nulls stay DBNull.
    ''' </summary>
    Public Shared Function GetPartsList(aprbnbr As Integer, parts As DataTable)
        Dim conn As New OleDbConnection(Parms.constr2)
        Dim cmd As New OleDbCommand("SELECT APTFID,APTFPROD,APTFOPT,APTFRLS,APTFOBJ,APTFLIB,APTFTYP,APTFDATE,APTFDATEL,APTFSRC,APTFDESC,APTFRMDIR,APTFTODIR,APTFUSRID FROM ptflib.ptfobj WHERE APTFCALID = ? ORDER BY APTFID", conn)
        cmd.Parameters.Add("@APTFCALID", OleDbType.Integer).Value = aprbnbr
        conn.Open()
        cmd.Prepare()
        Dim rdr As OleDbDataReader = cmd.ExecuteReader
        While rdr.Read
            Dim row As DataRow = parts.NewRow
            For Each col As DataColumn In parts.Columns
                If Not IsDBNull(rdr(col.ColumnName)) Then row(col.ColumnName) = rdr(col.ColumnName).ToString.Trim
            Next
            parts.Rows.Add(row)
        End While
        rdr.Close()
        cmd.Dispose()
        conn.Close()
        Return parts
    End Function

    ''' <summary>
    ''' Lists the call's PTFs for a message-board post, one "PTF id product release" line each under a
    ''' "PTFs:" line. Returns "" when the call has none.
    ''' </summary>
    Public Shared Function GetPTFsForMsgBoard(prbnbr As Integer)
        Dim ptfs As String = ""
        Dim conn As New OleDbConnection(Parms.constr2)
        Dim cmd As New OleDbCommand("SELECT DISTINCT APTFID,APTFPROD,APTFRLS FROM ptflib.ptfobj WHERE APTFCALID = ? ORDER BY APTFID", conn)
        cmd.Parameters.Add("@APTFCALID", OleDbType.Integer).Value = prbnbr
        conn.Open()
        cmd.Prepare()
        Dim rdr As OleDbDataReader = cmd.ExecuteReader
        While rdr.Read
            ptfs += String.Format("PTF {0} {1} {2}{3}", rdr("APTFID").ToString.Trim, rdr("APTFPROD").ToString.Trim, rdr("APTFRLS").ToString.Trim, vbCrLf)
        End While
        rdr.Close()
        cmd.Dispose()
        conn.Close()
        If ptfs <> "" Then ptfs = "PTFs:" & vbCrLf & ptfs
        Return ptfs
    End Function

End Class
