Namespace DataTableAdapters
    
    Partial Public Class CALLHISTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PROBNUM As String,  _
                    ByVal SCID As String,  _
                    ByVal QUEUE As String,  _
                    ByVal PRBSEV As String,  _
                    ByVal ABSTRACT As String,  _
                    ByVal PRODUCT As String,  _
                    ByVal CUSNME As String,  _
                    ByVal CUSCON As String,  _
                    ByVal TIMESTAMP As Global.System.Nullable(Of Date),  _
                    ByVal CALSTS As String,  _
                    ByVal caltyp As String,  _
                    ByVal cusphn As String,  _
                    ByVal phnext As String,  _
                    ByVal fupind As String,  _
                    ByVal newcall As String,  _
                    ByVal status As String,  _
                    ByVal task As String,  _
                    ByVal menuopt As String,  _
                    ByVal release As String,  _
                    ByVal prog As String,  _
                    ByVal CHDOPN As Date,  _
                    ByVal CUSNUM As String,  _
                    ByVal lastupdate As String,  _
                    ByVal coder As String,  _
                    ByVal tester As String,  _
                    ByVal updated As String,  _
                    ByVal LstUpdt As Global.System.Nullable(Of Date),  _
                    ByVal chmail As String,  _
                    ByVal aprbnbr As String,  _
                    ByVal ptflist As Global.System.Nullable(Of Integer),  _
                    ByVal PONumber As String,  _
                    ByVal TargetDate As Global.System.Nullable(Of Date),  _
                    ByVal DueDate As Global.System.Nullable(Of Date),  _
                    ByVal MsgBoard As Global.System.Nullable(Of Integer),  _
                    ByVal Documentation As Global.System.Nullable(Of Integer),  _
                    ByVal MsgBoardText As String,  _
                    ByVal DocText As String,  _
                    ByVal docs As String,  _
                    ByVal custType As String,  _
                    ByVal category As Global.System.Nullable(Of Decimal),  _
                    ByVal msgBoardTopic As Global.System.Nullable(Of Decimal),  _
                    ByVal deliveryDate As Global.System.Nullable(Of Date),  _
                    ByVal openedBy As String,  _
                    ByVal devQTR As String,  _
                    ByVal devyear As String,  _
                    ByVal idleTime As Global.System.Nullable(Of Decimal),  _
                    ByVal rework As Global.System.Nullable(Of Decimal),  _
                    ByVal originalCall As Global.System.Nullable(Of Decimal),  _
                    ByVal finalTester As String,  _
                    ByVal Original_PROBNUM As String,  _
                    ByVal Original_SCID As String,  _
                    ByVal Original_QUEUE As String,  _
                    ByVal Original_PRBSEV As String,  _
                    ByVal Original_ABSTRACT As String,  _
                    ByVal Original_PRODUCT As String,  _
                    ByVal Original_CUSNME As String,  _
                    ByVal Original_CUSCON As String,  _
                    ByVal Original_TIMESTAMP As Global.System.Nullable(Of Date),  _
                    ByVal Original_CALSTS As String,  _
                    ByVal Original_caltyp As String,  _
                    ByVal Original_cusphn As String,  _
                    ByVal Original_phnext As String,  _
                    ByVal Original_fupind As String,  _
                    ByVal Original_newcall As String,  _
                    ByVal Original_status As String,  _
                    ByVal Original_task As String,  _
                    ByVal Original_menuopt As String,  _
                    ByVal Original_release As String,  _
                    ByVal Original_prog As String,  _
                    ByVal Original_CHDOPN As Date,  _
                    ByVal Original_CUSNUM As String,  _
                    ByVal Original_lastupdate As String,  _
                    ByVal Original_coder As String,  _
                    ByVal Original_tester As String,  _
                    ByVal Original_updated As String,  _
                    ByVal Original_LstUpdt As Global.System.Nullable(Of Date),  _
                    ByVal Original_chmail As String,  _
                    ByVal Original_aprbnbr As String,  _
                    ByVal Original_ptflist As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PONumber As String,  _
                    ByVal Original_TargetDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DueDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MsgBoard As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Documentation As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MsgBoardText As String,  _
                    ByVal Original_DocText As String,  _
                    ByVal Original_docs As String,  _
                    ByVal Original_custType As String,  _
                    ByVal Original_category As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_msgBoardTopic As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_deliveryDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_openedBy As String,  _
                    ByVal Original_devQTR As String,  _
                    ByVal Original_devyear As String,  _
                    ByVal Original_idleTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_rework As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_originalCall As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_finalTester As String) As Integer
            If (PROBNUM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROBNUM")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PROBNUM,String)
            End If
            If (SCID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SCID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SCID,String)
            End If
            If (QUEUE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QUEUE")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(QUEUE,String)
            End If
            If (PRBSEV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRBSEV")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PRBSEV,String)
            End If
            If (ABSTRACT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ABSTRACT")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ABSTRACT,String)
            End If
            If (PRODUCT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRODUCT")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PRODUCT,String)
            End If
            If (CUSNME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSNME")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CUSNME,String)
            End If
            If (CUSCON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSCON")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CUSCON,String)
            End If
            If (TIMESTAMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TIMESTAMP.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CALSTS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CALSTS")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CALSTS,String)
            End If
            If (caltyp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(caltyp,String)
            End If
            If (cusphn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cusphn")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(cusphn,String)
            End If
            If (phnext Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(phnext,String)
            End If
            If (fupind Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fupind")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(fupind,String)
            End If
            If (newcall Is Nothing) Then
                Throw New Global.System.ArgumentNullException("newcall")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(newcall,String)
            End If
            If (status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(status,String)
            End If
            If (task Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(task,String)
            End If
            If (menuopt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(menuopt,String)
            End If
            If (release Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(release,String)
            End If
            If (prog Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(prog,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CHDOPN,Date)
            If (CUSNUM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSNUM")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CUSNUM,String)
            End If
            If (lastupdate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(lastupdate,String)
            End If
            If (coder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(coder,String)
            End If
            If (tester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(tester,String)
            End If
            If (updated Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(updated,String)
            End If
            If (LstUpdt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(LstUpdt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (chmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(chmail,String)
            End If
            If (aprbnbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(aprbnbr,String)
            End If
            If (ptflist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ptflist.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PONumber,String)
            End If
            If (TargetDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TargetDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MsgBoard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MsgBoard.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Documentation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Documentation.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (MsgBoardText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(MsgBoardText,String)
            End If
            If (DocText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DocText,String)
            End If
            If (docs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(docs,String)
            End If
            If (custType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(custType,String)
            End If
            If (category.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(category.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (msgBoardTopic.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(msgBoardTopic.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (deliveryDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(deliveryDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (openedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(openedBy,String)
            End If
            If (devQTR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(devQTR,String)
            End If
            If (devyear Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(devyear,String)
            End If
            If (idleTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(idleTime.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (rework.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(rework.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (originalCall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(originalCall.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (finalTester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(finalTester,String)
            End If
            If (Original_PROBNUM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PROBNUM")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_PROBNUM,String)
            End If
            If (Original_SCID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SCID")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_SCID,String)
            End If
            If (Original_QUEUE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_QUEUE")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_QUEUE,String)
            End If
            If (Original_PRBSEV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PRBSEV")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_PRBSEV,String)
            End If
            If (Original_ABSTRACT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ABSTRACT")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ABSTRACT,String)
            End If
            If (Original_PRODUCT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PRODUCT")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_PRODUCT,String)
            End If
            If (Original_CUSNME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSNME")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_CUSNME,String)
            End If
            If (Original_CUSCON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSCON")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_CUSCON,String)
            End If
            If (Original_TIMESTAMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_TIMESTAMP.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_CALSTS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CALSTS")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_CALSTS,String)
            End If
            If (Original_caltyp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_caltyp,String)
            End If
            If (Original_cusphn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cusphn")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_cusphn,String)
            End If
            If (Original_phnext Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_phnext,String)
            End If
            If (Original_fupind Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fupind")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_fupind,String)
            End If
            If (Original_newcall Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_newcall")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_newcall,String)
            End If
            If (Original_status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_status,String)
            End If
            If (Original_task Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_task,String)
            End If
            If (Original_menuopt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_menuopt,String)
            End If
            If (Original_release Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_release,String)
            End If
            If (Original_prog Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_prog,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_CHDOPN,Date)
            If (Original_CUSNUM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSNUM")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CUSNUM,String)
            End If
            If (Original_lastupdate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_lastupdate,String)
            End If
            If (Original_coder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_coder,String)
            End If
            If (Original_tester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_tester,String)
            End If
            If (Original_updated Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_updated,String)
            End If
            If (Original_LstUpdt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_LstUpdt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_chmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_chmail,String)
            End If
            If (Original_aprbnbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_aprbnbr,String)
            End If
            If (Original_ptflist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ptflist.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_PONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_PONumber,String)
            End If
            If (Original_TargetDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_TargetDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_DueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_MsgBoard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_MsgBoard.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Documentation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Documentation.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_MsgBoardText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_MsgBoardText,String)
            End If
            If (Original_DocText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DocText,String)
            End If
            If (Original_docs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_docs,String)
            End If
            If (Original_custType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_custType,String)
            End If
            If (Original_category.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_category.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_msgBoardTopic.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_msgBoardTopic.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_deliveryDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_deliveryDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_openedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_openedBy,String)
            End If
            If (Original_devQTR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_devQTR,String)
            End If
            If (Original_devyear Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_devyear,String)
            End If
            If (Original_idleTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_idleTime.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_rework.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_rework.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_originalCall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_originalCall.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_finalTester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_finalTester,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function APRBNBR(ByVal probnum As String) As String
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (probnum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("probnum")
            Else
                command.Parameters(0).Value = CType(probnum,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,String)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function QueueCount(ByVal queue As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (queue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("queue")
            Else
                command.Parameters(0).Value = CType(queue,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function Delete1(ByVal PROBNUM As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (PROBNUM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROBNUM")
            Else
                command.Parameters(0).Value = CType(PROBNUM,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateDocList(ByVal probnum As String, ByVal cusnum As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(15)
            If (probnum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("probnum")
            Else
                command.Parameters(0).Value = CType(probnum,String)
            End If
            If (cusnum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cusnum")
            Else
                command.Parameters(1).Value = CType(cusnum,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
