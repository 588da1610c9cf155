' Restores the product filter checkboxes on this form when it opens, from a comma-separated list
' of product codes kept in the WatchProds user setting. The Load handler splits that stored string
' into codes and maps each recognised code to one checkbox, turning it on. Only checking happens
' here: boxes not named in the list keep the state the designer gave them, and codes with no
' matching case are passed over. The setting must therefore hold codes written exactly as the Case
' labels below, joined by commas with no spaces.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Color
Imports System.Object
Imports System.IO.Ports
Partial Public Class FilterCalls
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the form is first loaded, before it is shown, so the boxes already reflect the
    ''' saved selection when the user sees them. Nothing here writes WatchProds back, so whatever
    ''' saves it must produce the same code strings this method expects.
    ''' </summary>
    Private Sub FilterCalls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        

        ' Any exception raised while reading the setting or checking a box is caught and dropped
        ' with no message, so the form still opens. Boxes checked before the failure stay checked,
        ' and later codes in the list are not processed.
        Try
            ' WatchProds is a string, and VB compares a string to Nothing as if Nothing were an
            ' empty string. This test therefore skips both an unset setting and a saved empty
            ' string, and with nothing selected no box is changed.
            If My.Settings.WatchProds <> Nothing Then


                '============================================================
                'Dont use this if there are no products selected
                '============================================================


                Dim productList = My.Settings.WatchProds

                ' Splitting on the single comma character keeps every piece exactly as written,
                ' including surrounding spaces and empty pieces. For example "AR,GL,,XYZ" gives
                ' "AR", "GL", "" and "XYZ". Only the first two match a case below, checking
                ' Checkar and CheckGL, while the empty piece and XYZ fall through. A list saved as
                ' "AR, GL" would check only Checkar, because " GL" with its leading space matches
                ' no label.
                Dim thelist = productList.Split(CChar(","))
                Dim prod As String

                ' Each code is handled on its own and only ever sets a box to True. Order in the
                ' list does not matter, and a code that appears twice just checks the same box
                ' again.
                For Each prod In thelist


                    '============================================================
                    'Fill the check boxes for products from 
                    'the settings storage
                    '============================================================
                    Select Case prod
                        ' Case labels are full-string matches against the whole token, so "AR"
                        ' does not also match a token such as "ARX". Codes that share a prefix,
                        ' like PC and PCINV below, each need their own label.
                        Case "AR"
                            Checkar.Checked = True
                        Case "AP"
                            Checkap.Checked = True
                        Case "ACH"
                            CheckACH.Checked = True
                        Case "ACTIVANT"
                            CheckActivant.Checked = True
                        Case "AGE"
                            CheckAge.Checked = True
                        Case "AIMS"
                            CheckAims.Checked = True
                        Case "AS400"
                            Checkas400.Checked = True
                        Case "ASP"
                            CheckASP.Checked = True
                        Case "AUDIT"
                            Checkaudit.Checked = True
                        Case "AUTHORITY"
                            Checkauthority.Checked = True
                        ' Some codes contain spaces. These still match because Split only breaks
                        ' on commas, so "BAR CODE SCANNERS" arrives as one token.
                        Case "BAR CODE SCANNERS"
                            CheckBarcodescanners.Checked = True
                        Case "BACKUP"
                            Checkbackup.Checked = True
                        Case "BIN PRINTER SOFTWARE"
                            CheckBinprintersoftware.Checked = True
                        Case "CARDTROL"
                            CheckCardtrol.Checked = True
                        Case "CASHD"
                            CheckCashd.Checked = True
                        Case "CDMS"
                            CheckCDMS.Checked = True
                        Case "CDMS INVOICING"
                            CheckCDMSInv.Checked = True
                        Case "CFN"
                            CheckCFN.Checked = True
                        Case "CI"
                            CheckCI.Checked = True
                        Case "CLIENT ACCESS"
                            CheckClientAccess.Checked = True
                        Case "CMS"
                            CheckCMS.Checked = True
                        Case "COMM"
                            CheckComm.Checked = True
                        Case "CONTAINTRK"
                            CheckContainer.Checked = True
                        Case "CONTRACTS"
                            CheckContracts.Checked = True
                        Case "CONVERSION"
                            CheckConversion.Checked = True
                        Case "CREDIT CARD SOFTWARE"
                            CheckCreditCardSoft.Checked = True
                        Case "CREDIT CARD SWIPE"
                            CheckCreditCardSwipe.Checked = True
                        Case "CRM"
                            CheckCRM.Checked = True
                        Case "DB2Q"
                            CheckDB2Q.Checked = True
                        Case "DISUSER"
                            CheckDisUser.Checked = True
                        Case "DOCUMENT STORAGE"
                            CheckDocStorage.Checked = True
                        Case "DR"
                            CheckDR.Checked = True
                        Case "DTN PORTAL"
                            CheckDTNPortal.Checked = True

                        ' The EAGV group uses multi-word codes, each tied to its own box. Adding a
                        ' product to the form means adding a box and a matching Case here with the
                        ' same text the setting stores.
                        Case "EALDERIA"
                            CheckEalderia.Checked = True
                        Case "EAGV CDPR"
                            CheckEagvCDPR.Checked = True
                        Case "EAGV AR EOY"
                            CheckEagvEOY.Checked = True
                        Case "EAGV EPAYMENTS"
                            CheckEagvEPay.Checked = True
                        Case "EAGV FIN STMTS"
                            CheckEagvFinStmts.Checked = True
                        Case "EAGV GAP REPORT"
                            CheckEagvGap.Checked = True
                        Case "EAGV GRAIN"
                            CheckEagvGrain.Checked = True
                        Case "EAGV GRAIN CASH POS"
                            CheckEagvGrainCash.Checked = True
                        Case "EAGV GRAIN PURCHASES"
                            CheckEagvGrainPurch.Checked = True
                        Case "EAGV MARKET POSITION"
                            CheckEagvMarket.Checked = True
                        Case "EAGV PTRG"
                            CheckEagvPTRG.Checked = True

                        ' The code text and the box name need not agree: EMGMT checks
                        ' CheckEagvMgmt. When tracing which box a saved code controls, search by
                        ' the code string rather than by the box name.
                        Case "EMGMT"
                            CheckEagvMgmt.Checked = True
                        Case "EAGV REPORTS"
                            CheckEagvReports.Checked = True
                        Case "EAGV GRAIN SALES"
                            CheckEGSales.Checked = True
                        Case "EDOCUMENTS"
                            CheckEdocs.Checked = True
                        Case "ENERGY"
                            CheckEnergy.Checked = True
                        ' FARM likewise drives CheckFarmPlan, just as CONTAINTRK above drives
                        ' CheckContainer.
                        Case "FARM"
                            CheckFarmPlan.Checked = True
                        Case "FEED"
                            CheckFeed.Checked = True
                        Case "FERT"
                            CheckFert.Checked = True
                        Case "FMS"
                            CheckFMS.Checked = True

                        Case "GL"
                            CheckGL.Checked = True
                        Case "GRAIN"
                            CheckGrain.Checked = True
                        Case "INTERFACES"
                            CheckInterfaces.Checked = True
                        Case "INV"
                            CheckInv.Checked = True
                        Case "INVEST"
                            CheckInvest.Checked = True

                        Case "LIC"
                            CheckLic.Checked = True
                        Case "LOTUS"
                            CheckLotus.Checked = True

                        Case "MAILCOMM"
                            CheckMailComm.Checked = True
                        Case "MAILMGR"
                            CheckMailMgr.Checked = True
                        Case "MAP"
                            CheckMap.Checked = True
                        Case "MID-COM"
                            CheckMidCom.Checked = True
                        Case "MISC"
                            CheckMisc.Checked = True
                        Case "MISC HW"
                            CheckMiscHW.Checked = True
                        Case "MS"
                            CheckMS.Checked = True
                        Case "MSGBRD"
                            CheckMSGBRD.Checked = True

                        Case "NET"
                            CheckNet.Checked = True
                        Case "NUCOMM"
                            CheckNucomm.Checked = True
                        Case "ORDERS"
                            CheckOrders.Checked = True
                        Case "OVERLAY"
                            CheckOverlay.Checked = True

                        Case "PASSPORT"
                            CheckPassport.Checked = True
                        Case "PC"
                            CheckPC.Checked = True
                        Case "PCAGR"
                            CheckPCAGR.Checked = True
                        Case "PCENDIS"
                            CheckPCENDIS.Checked = True
                        Case "PCENERGY"
                            CheckPCENERGY.Checked = True
                        Case "PCEXPRESS"
                            CheckPCExpress.Checked = True
                        Case "PCFSCALE"
                            CheckPCFSCALE.Checked = True
                        Case "PCGSCALE"
                            CheckPCGSCALE.Checked = True
                        Case "PCINV"
                            CheckPCINV.Checked = True
                        Case "PCINVENT"
                            CheckPCINVENT.Checked = True
                        Case "PCSEED"
                            CheckPCSEED.Checked = True
                        Case "PCTIME"
                            CheckPCTIME.Checked = True
                        Case "PDF"
                            CheckPDF.Checked = True
                        Case "PERF"
                            CheckPERF.Checked = True
                        Case "PINNACLE"
                            CheckPinnacle.Checked = True
                        Case "PORTABLE TABLET INV"
                            CheckPortable.Checked = True
                        Case "PR"
                            CheckPR.Checked = True
                        Case "PROG"
                            CheckProg.Checked = True

                        ' PT, PTFTOOL and PROFIT are separate labels. Because matching is on the
                        ' whole token, a saved PTFTOOL checks only CheckPTFTOOL and leaves CheckPT
                        ' as it was.
                        Case "PT"
                            CheckPT.Checked = True
                        Case "PTFTOOL"
                            CheckPTFTOOL.Checked = True
                        Case "PROFIT"
                            CheckProfit.Checked = True
                        Case "PRINTER"
                            CheckPrinter.Checked = True
                        Case "QUERY"
                            CheckQuery.Checked = True
                        Case "RFD"
                            CheckRFD.Checked = True
                        Case "ROUTE"
                            CheckRoute.Checked = True
                        Case "SCALE"
                            CheckScale.Checked = True
                        Case "SECURITY"
                            CheckSecurity.Checked = True
                        Case "SEED"
                            CheckSeed.Checked = True
                        Case "SEQUEL"
                            CheckSequel.Checked = True
                        Case "SIGNATURE PADS"
                            CheckSigPads.Checked = True
                        Case "SIGNATURE PAD SOFTWR"
                            CheckSigPadSoft.Checked = True
                        Case "THERMAL PRINTERS"
                            CheckThermalPrinters.Checked = True
                        ' SYS sits after THERMAL PRINTERS rather than in alphabetical order. Label
                        ' order has no effect here, since every label is distinct and a token can
                        ' equal at most one of them.
                        Case "SYS"
                            CheckSys.Checked = True
                        Case "WACHOVIA"
                            CheckWacovia.Checked = True
                        Case "WEB"
                            CheckWeb.Checked = True
                        Case "WILNET"
                            CheckWilnet.Checked = True
                        Case "WIN"
                            CheckWin.Checked = True
                        Case "XML"
                            ' XML is the last recognised code. A token that matches no label, such
                            ' as a code added to the setting without a Case here, leaves every box
                            ' untouched, and the loop moves on to the next token.
                            CheckXML.Checked = True

                    End Select
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
