Option Strict Off
Option Explicit On

Imports ADODB
Imports MySql.Data.MySqlClient

Partial Public Class FilterCalls
	Inherits System.Windows.Forms.Form
	
#Region "Save Saved Filters"
	
    ''' <summary>
    ''' Rebuilds the WatchProds setting from scratch out of the current checkbox states, as a
    ''' comma-separated list with no spaces around the commas. The list order is fixed by the order
    ''' of the If blocks below, not by which boxes were ticked first or where they sit on the form.
    ''' It then saves the setting and closes the dialog with OK.
    ''' </summary>
    Private Sub SaveProds()
        'CLEAR OUT EXISTING LIST
        My.Settings.WatchProds = Nothing
        ' Saving the cleared value straight away means that if this method stops before the final
        ' Save, the stored list is empty rather than the previous selection.
        My.Settings.Save()
        ' Every block below follows the same pattern. When its box is ticked, the literal is
        ' either the first entry or is appended after a comma. Unticked boxes add nothing, so
        ' ticking no boxes at all leaves WatchProds as Nothing when it is saved.
        If CheckACH.Checked = True Then
            ' In Visual Basic, comparing a String to Nothing with = is true for both Nothing and
            ' an empty string. So the first ticked item is written without a leading comma
            ' whichever empty state the setting holds.
            If My.Settings.WatchProds = Nothing Then
                ' The ACH block runs first, so when its box is ticked, ACH is always the first
                ' entry in the saved list, no matter which other boxes are also ticked.
                My.Settings.WatchProds = "ACH"
            Else
                ' Worked example: with ACH, AP and XML ticked, the value goes "ACH", then
                ' "ACH,AP", then "ACH,AP,XML".
                My.Settings.WatchProds = My.Settings.WatchProds & ",ACH"
            End If
        End If
        ' Each block reads the in-memory setting value left by the blocks before it. Nothing is
        ' written to storage between blocks; that happens only at the Save near the end.
        If CheckActivant.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                ' If ACH is unticked and this box is ticked, ACTIVANT becomes the first entry.
                ' Whichever ticked box has the earliest block in this method takes the first
                ' position.
                My.Settings.WatchProds = "ACTIVANT"
            Else
                ' With ACH and ACTIVANT both ticked, the value at this point is "ACH,ACTIVANT".
                ' The separator is a bare comma, and no trailing comma is ever added.
                My.Settings.WatchProds = My.Settings.WatchProds & ",ACTIVANT"
            End If
        End If
        ' Each control is tested once per call and every literal in this method is distinct, so no
        ' token can appear twice in one saved list.
        If CheckAge.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AGE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AGE"
            End If
        End If
        ' AIMS and AGE share the letters "A" and "G"/"I" only at the front, but neither is a
        ' prefix of the other, so entry-wise matching keeps them apart.
        If CheckAims.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AIMS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AIMS"
            End If
        End If
        ' The stored token is the upper-case literal, not the control name. Checkap writes "AP",
        ' and any code matching the list has to use these exact strings.
        If Checkap.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AP"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AP"
            End If
        End If
        ' "AR" also occurs inside "CARDTROL" and "EAGV MARKET POSITION", as well as "EAGV AR EOY".
        ' This is one more case where only whole entries identify a product.
        If Checkar.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AR"
            End If
        End If
        ' The token keeps its digits as written. With AR and AS400 ticked and nothing earlier, the
        ' value here becomes "AR,AS400".
        If Checkas400.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AS400"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AS400"
            End If
        End If
        ' AUDIT is appended only after any AS400 entry. With AS400 and AUDIT ticked, the order is
        ' "AS400,AUDIT" because of block order.
        If Checkaudit.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AUDIT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AUDIT"
            End If
        End If
        ' AUTHORITY and AUDIT start with the same two letters. They are still separate entries
        ' because each is written whole between commas.
        If Checkauthority.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "AUTHORITY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",AUTHORITY"
            End If
        End If
        ' This block comes after AUDIT and AUTHORITY, so the saved order is not alphabetical. With
        ' ASP and AUDIT ticked, the result is "AUDIT,ASP", not "ASP,AUDIT".
        If CheckASP.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "ASP"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",ASP"
            End If
        End If
        ' The BACKUP literal is written without changes. The method never trims or re-cases the
        ' strings, so the saved text is exactly these literals.
        If Checkbackup.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "BACKUP"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",BACKUP"
            End If
        End If
        ' Tokens may contain spaces but must never contain a comma, because the comma is the only
        ' separator. A comma inside a literal would split one product into two entries.
        If CheckBarcodescanners.Checked = True Then
            ' Spaces inside the token are stored as typed. With BACKUP and this box ticked, the
            ' value ends "...,BACKUP,BAR CODE SCANNERS", with no space after the comma.
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "BAR CODE SCANNERS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",BAR CODE SCANNERS"
            End If
        End If
        If CheckBinprintersoftware.Checked = True Then
            ' The box's state is the only input to this block. The control's caption text is never
            ' read, so the stored token comes only from this literal.
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "BIN PRINTER SOFTWARE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",BIN PRINTER SOFTWARE"
            End If
        End If
        ' "CARDTROL" contains the letters "AR". A reader that searched the raw string for AR would
        ' find this entry too.
        If CheckCardtrol.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CARDTROL"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CARDTROL"
            End If
        End If
        ' CASHD follows CARDTROL in the output whenever both are ticked, because its block comes
        ' later in the method.
        If CheckCashd.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CASHD"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CASHD"
            End If
        End If
        ' "CDMS" is the leading part of the next token, "CDMS INVOICING". With both ticked, the
        ' list holds "CDMS,CDMS INVOICING" as two separate entries.
        If CheckCDMS.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CDMS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CDMS"
            End If
        End If
        ' Because of the block order, the longer CDMS INVOICING entry always follows a plain CDMS
        ' entry when both are ticked.
        If CheckCDMSInv.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CDMS INVOICING"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CDMS INVOICING"
            End If
        End If
        If CheckCFN.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CFN"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CFN"
            End If
        End If
        ' CI is a two-letter token. Like the other short tokens, it can only be told apart from
        ' longer entries by comparing complete comma-separated items.
        If CheckCI.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CI"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CI"
            End If
        End If
        ' CLIENT ACCESS keeps its inner space. The stored entry is the full two-word string,
        ' exactly as written here.
        If CheckClientAccess.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CLIENT ACCESS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CLIENT ACCESS"
            End If
        End If
        ' The CONVERSION block comes before CMS. With both ticked, the order is "CONVERSION,CMS",
        ' which again shows the list follows code order, not alphabetical order.
        If CheckConversion.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CONVERSION"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CONVERSION"
            End If
        End If
        ' "MS" occurs inside "CMS", "CDMS" and "FMS". This is another reason the list must be
        ' compared one whole entry at a time.
        If CheckCMS.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CMS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CMS"
            End If
        End If
        ' "COMM" appears inside the later tokens "MAILCOMM" and "NUCOMM", so a COMM entry can only
        ' be found reliably by an exact entry comparison.
        If CheckComm.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "COMM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",COMM"
            End If
        End If
        ' The stored value "CONTAINTRK" does not follow the control name CheckContainer. Changing
        ' either literal changes which product the saved list names.
        If CheckContainer.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CONTAINTRK"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CONTAINTRK"
            End If
        End If
        ' CONTRACTS is appended after CONTAINTRK when both are ticked, since the container block
        ' runs first.
        If CheckContracts.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CONTRACTS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CONTRACTS"
            End If
        End If
        ' This token and the next one share the start "CREDIT CARD S". They differ only in their
        ' last word, so each must be matched in full.
        If CheckCreditCardSoft.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CREDIT CARD SOFTWARE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CREDIT CARD SOFTWARE"
            End If
        End If
        ' With both credit card boxes ticked, the value gains ",CREDIT CARD SOFTWARE,CREDIT CARD
        ' SWIPE" in that order.
        If CheckCreditCardSwipe.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CREDIT CARD SWIPE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CREDIT CARD SWIPE"
            End If
        End If
        If CheckCRM.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "CRM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",CRM"
            End If
        End If
        ' DB2Q mixes letters and a digit. It is stored exactly as shown, with no change of case.
        If CheckDB2Q.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "DB2Q"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",DB2Q"
            End If
        End If
        If CheckDisUser.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "DISUSER"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",DISUSER"
            End If
        End If
        ' "DOCUMENT STORAGE" shares the word DOCUMENT with the later "EDOCUMENTS" token, but the
        ' two are separate entries.
        If CheckDocStorage.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "DOCUMENT STORAGE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",DOCUMENT STORAGE"
            End If
        End If
        If CheckDR.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "DR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",DR"
            End If
        End If
        ' DTN PORTAL is stored with its space. Its place between DR and EALDERIA comes from block
        ' order.
        If CheckDTNPortal.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "DTN PORTAL"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",DTN PORTAL"
            End If
        End If
        If CheckEalderia.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EALDERIA"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EALDERIA"
            End If
        End If
        ' This block starts the run of "EAGV ..." tokens. All of them begin with the same five
        ' characters, so only the rest of each entry tells them apart.
        If CheckEagvCDPR.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV CDPR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV CDPR"
            End If
        End If
        ' This box stores "EAGV AR EOY", which includes "AR", even though its control name has no
        ' AR in it. The separate AR box stores a plain "AR".
        If CheckEagvEOY.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV AR EOY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV AR EOY"
            End If
        End If
        If CheckEagvEPay.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV EPAYMENTS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV EPAYMENTS"
            End If
        End If
        ' "EAGV FIN STMTS" is stored in this abbreviated form, and matching code has to use the
        ' same abbreviations.
        If CheckEagvFinStmts.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV FIN STMTS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV FIN STMTS"
            End If
        End If
        If CheckEagvGap.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV GAP REPORT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV GAP REPORT"
            End If
        End If
        ' "EAGV GRAIN" is the leading part of "EAGV GRAIN CASH POS", "EAGV GRAIN PURCHASES" and
        ' "EAGV GRAIN SALES". Only a comparison of whole entries separates them.
        If CheckEagvGrain.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV GRAIN"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV GRAIN"
            End If
        End If
        ' With EAGV GRAIN and this box ticked, the value gains ",EAGV GRAIN,EAGV GRAIN CASH POS"
        ' in that order.
        If CheckEagvGrainCash.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV GRAIN CASH POS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV GRAIN CASH POS"
            End If
        End If
        If CheckEagvGrainPurch.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV GRAIN PURCHASES"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV GRAIN PURCHASES"
            End If
        End If
        ' "EAGV MARKET POSITION" sits after the grain purchase token in the saved order whenever
        ' both are ticked.
        If CheckEagvMarket.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV MARKET POSITION"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV MARKET POSITION"
            End If
        End If
        ' CheckEagvMgmt stores "EMGMT", not an "EAGV ..." token like the other Eagv boxes do.
        If CheckEagvMgmt.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EMGMT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EMGMT"
            End If
        End If
        ' EAGV PTRG and EAGV REPORTS follow the EMGMT block. So with the management box and PTRG
        ' ticked, the order is "EMGMT,EAGV PTRG".
        If CheckEagvPTRG.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV PTRG"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV PTRG"
            End If
        End If
        If CheckEagvReports.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EAGV REPORTS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV REPORTS"
            End If
        End If
        ' EDOCUMENTS is one word with no space, unlike "DOCUMENT STORAGE" earlier in the list.
        If CheckEdocs.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "EDOCUMENTS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EDOCUMENTS"
            End If
        End If
        ' "ENERGY" also appears inside the later "PCENERGY" token, so the two can only be told
        ' apart entry by entry.
        If CheckEnergy.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "ENERGY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",ENERGY"
            End If
        End If
        ' CheckEGSales is placed among the E boxes, but it writes "EAGV GRAIN SALES". Its position
        ' here, not its text, decides where it falls in the saved list.
        If CheckEGSales.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                ' Because this block comes after ENERGY, EAGV GRAIN SALES lands after the other
                ' EAGV grain tokens and after ENERGY, not beside them.
                My.Settings.WatchProds = "EAGV GRAIN SALES"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",EAGV GRAIN SALES"
            End If
        End If
        ' CheckFarmPlan stores just "FARM".
        If CheckFarmPlan.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "FARM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",FARM"
            End If
        End If
        ' FEED and FERT share the prefix "FE". Each is still written as its own whole entry.
        If CheckFeed.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "FEED"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",FEED"
            End If
        End If
        If CheckFert.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "FERT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",FERT"
            End If
        End If
        ' FMS ends in "MS", which is the same as the whole MS token further down.
        If CheckFMS.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "FMS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",FMS"
            End If
        End If
        If CheckGL.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "GL"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",GL"
            End If
        End If
        ' "GRAIN" is contained in every "EAGV GRAIN ..." token written earlier. A plain GRAIN
        ' entry is therefore only identifiable as a complete item.
        If CheckGrain.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "GRAIN"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",GRAIN"
            End If
        End If
        If CheckInterfaces.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "INTERFACES"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",INTERFACES"
            End If
        End If
        ' "INV" is a prefix of "INVEST" and is also contained in "PCINV" and "PCINVENT". Anything
        ' that checks this list must compare whole comma-separated entries, not search for
        ' substrings.
        If CheckInv.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "INV"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",INV"
            End If
        End If
        ' INVEST is appended after INV when both are ticked, giving "...,INV,INVEST".
        If CheckInvest.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "INVEST"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",INVEST"
            End If
        End If
        If CheckLic.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "LIC"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",LIC"
            End If
        End If
        ' LOTUS is a single uppercase word. Like every token, it keeps the exact case used in this
        ' literal.
        If CheckLotus.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "LOTUS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",LOTUS"
            End If
        End If
        ' "MAILCOMM" and "MAILMGR" share the prefix "MAIL". Both also follow LOTUS in block order.
        If CheckMailComm.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MAILCOMM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MAILCOMM"
            End If
        End If
        If CheckMailMgr.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MAILMGR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MAILMGR"
            End If
        End If
        ' MAP is written just before MID-COM in the output when both are ticked.
        If CheckMap.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MAP"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MAP"
            End If
        End If
        ' The hyphen in "MID-COM" is part of the token and must be kept when matching.
        If CheckMidCom.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MID-COM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MID-COM"
            End If
        End If
        ' "MISC" is the leading part of the next token, "MISC HW". With both ticked, the value
        ' gains ",MISC,MISC HW".
        If CheckMisc.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MISC"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MISC"
            End If
        End If
        If CheckMiscHW.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MISC HW"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MISC HW"
            End If
        End If
        ' MS is a whole entry on its own, and it also begins the next token, "MSGBRD".
        If CheckMS.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MS"
            End If
        End If
        If CheckMSGBRD.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "MSGBRD"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",MSGBRD"
            End If
        End If
        ' "NET" occurs at the end of the later "WILNET" token, so only an entry-wise comparison
        ' separates the two.
        If CheckNet.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "NET"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",NET"
            End If
        End If
        If CheckNucomm.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "NUCOMM"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",NUCOMM"
            End If
        End If
        ' ORDERS and OVERLAY follow NUCOMM. The blocks from here on are grouped by leading letter
        ' but still ordered only by their place in the code.
        If CheckOrders.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "ORDERS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",ORDERS"
            End If
        End If
        If CheckOverlay.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "OVERLAY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",OVERLAY"
            End If
        End If
        ' PASSPORT begins with "PA", not "PC", so it is not part of the PC group that follows.
        If CheckPassport.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PASSPORT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PASSPORT"
            End If
        End If
        ' "PC" is a prefix of many later tokens, such as "PCAGR" and "PCENERGY". This is another
        ' reason the list must be matched entry by entry.
        If CheckPC.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PC"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PC"
            End If
        End If
        ' This is the first of the PC-prefixed tokens. If only this box and PC are ticked, the
        ' list reads "PC,PCAGR".
        If CheckPCAGR.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCAGR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCAGR"
            End If
        End If
        If CheckPCENDIS.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCENDIS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCENDIS"
            End If
        End If
        ' "PCENERGY" contains the whole ENERGY token written earlier.
        If CheckPCENERGY.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCENERGY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCENERGY"
            End If
        End If
        If CheckPCExpress.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCEXPRESS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCEXPRESS"
            End If
        End If
        ' "PCFSCALE" and the next token, "PCGSCALE", both end in "SCALE", which is also a token
        ' written later on its own.
        If CheckPCFSCALE.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCFSCALE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCFSCALE"
            End If
        End If
        If CheckPCGSCALE.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCGSCALE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCGSCALE"
            End If
        End If
        ' "PCINV" is the leading part of the next token, "PCINVENT". With both ticked, the value
        ' gains ",PCINV,PCINVENT".
        If CheckPCINV.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCINV"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCINV"
            End If
        End If
        ' Checked is already a Boolean, so this test behaves the same as the "= True" form used in
        ' the other blocks.
        If CheckPCINVENT.Checked Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCINVENT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCINVENT"
            End If
        End If
        ' "PCSEED" ends with "SEED", which is written later as its own token by a different box.
        If CheckPCSEED.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCSEED"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCSEED"
            End If
        End If
        If CheckPCTIME.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PCTIME"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PCTIME"
            End If
        End If
        ' PDF and PERF come after the PC group because their blocks come later in the method.
        If CheckPDF.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PDF"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PDF"
            End If
        End If
        If CheckPERF.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PERF"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PERF"
            End If
        End If
        If CheckPinnacle.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PINNACLE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PINNACLE"
            End If
        End If
        ' CheckPortable stores "PORTABLE TABLET INV". This token also contains "INV", so a
        ' substring match on INV would hit it.
        If CheckPortable.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PORTABLE TABLET INV"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PORTABLE TABLET INV"
            End If
        End If
        ' "PR" is the leading part of the later "PRINTER", "PROFIT" and "PROG" tokens, so a PR
        ' entry is only identifiable as a whole item.
        If CheckPR.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PR"
            End If
        End If
        ' "PT" is likewise the leading part of "PTFTOOL", written by the next block.
        If CheckPT.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PT"
            End If
        End If
        If CheckPTFTOOL.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PTFTOOL"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PTFTOOL"
            End If
        End If
        ' PROFIT is written after PTFTOOL. With PR, PTFTOOL and PROFIT ticked, the result is
        ' "PR,PTFTOOL,PROFIT".
        If CheckProfit.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PROFIT"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PROFIT"
            End If
        End If
        If CheckProg.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PROG"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PROG"
            End If
        End If
        ' PRINTER also occurs inside the later "THERMAL PRINTERS" token.
        If CheckPrinter.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "PRINTER"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",PRINTER"
            End If
        End If
        If CheckQuery.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "QUERY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",QUERY"
            End If
        End If
        ' RFD and ROUTE are plain single-word tokens written in this order.
        If CheckRFD.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "RFD"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",RFD"
            End If
        End If
        If CheckRoute.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "ROUTE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",ROUTE"
            End If
        End If
        ' SCALE is contained in "PCFSCALE" and "PCGSCALE" written earlier, so matching must
        ' compare whole entries.
        If CheckScale.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SCALE"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SCALE"
            End If
        End If
        If CheckSecurity.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SECURITY"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SECURITY"
            End If
        End If
        ' SEED also forms the end of "PCSEED". The two are distinct entries in the list.
        If CheckSeed.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SEED"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SEED"
            End If
        End If
        If CheckSequel.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SEQUEL"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SEQUEL"
            End If
        End If
        ' "SIGNATURE PADS" and the next token share the start "SIGNATURE PAD". Only the full entry
        ' separates the hardware token from the software one.
        If CheckSigPads.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SIGNATURE PADS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SIGNATURE PADS"
            End If
        End If
        ' The stored text is "SIGNATURE PAD SOFTWR", spelled exactly as shown. A match has to use
        ' this spelling, not the full word.
        If CheckSigPadSoft.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SIGNATURE PAD SOFTWR"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SIGNATURE PAD SOFTWR"
            End If
        End If
        ' SYS is written just before THERMAL PRINTERS when both are ticked.
        If CheckSys.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "SYS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",SYS"
            End If
        End If
        ' "THERMAL PRINTERS" contains "PRINTER", which is written as its own token by the PRINTER
        ' box.
        If CheckThermalPrinters.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "THERMAL PRINTERS"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",THERMAL PRINTERS"
            End If
        End If
        ' The control is named CheckWacovia, but the stored token is spelled "WACHOVIA". Code that
        ' reads the list has to use the token's spelling.
        If CheckWacovia.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "WACHOVIA"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",WACHOVIA"
            End If
        End If
        ' WEB precedes WILNET and WIN in the output because of block order.
        If CheckWeb.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "WEB"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",WEB"
            End If
        End If
        ' WILNET holds "NET" at its end, the same as the earlier NET token.
        If CheckWilnet.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "WILNET"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",WILNET"
            End If
        End If
        ' WIN and WILNET share the prefix "WI", but each is stored as a separate whole entry.
        If CheckWin.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "WIN"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",WIN"
            End If
        End If
        ' This is the last block, so when its box is ticked, XML is always the final entry, and
        ' the string ends with "XML" and no comma.
        If CheckXML.Checked = True Then
            If My.Settings.WatchProds = Nothing Then
                My.Settings.WatchProds = "XML"
            Else
                My.Settings.WatchProds = My.Settings.WatchProds & ",XML"
            End If
        End If

        ' When this point is reached, WatchProds holds either Nothing, if no box was ticked, or
        ' the full comma-joined list built above.
        With My.Settings
            ' This second Save writes the rebuilt list. Without it, the stored value would stay at
            ' the cleared state saved at the top of the method.
            .Save()
        End With

        ' DialogResult is set before Close so that a caller using ShowDialog receives OK. If a
        ' modal form is closed with no result set, Windows Forms reports Cancel instead.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' The settings are already saved at this point, so closing the form does not depend on any
        ' further state from this dialog.
        Me.Close()
    End Sub

#End Region
	
End Class
