' Builds one of several Crystal Reports documents from a caller-supplied DataSet and a positional
' ArrayList of extra values, puts resource-string captions on it, then shows, prints or exports
' it. The constructor stores the printer, the extras and the print-dialog choice in fields and
' then calls ShowReport. ShowReport creates and fills the report through ShowDefaultReport and
' runs TransLate, which uses per-type SortedLists that map report object names to resource keys.
' It then branches on the mode and finally closes and disposes the report document, after the
' viewer, printer or export dialog is done with it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmShowCrystal
    Private pID As Integer
    ''' <summary>
    ''' Lets the first Activated event set the zoom, so later activations only refresh.
    ''' </summary>
    Private Start As Boolean = False
    Private didZoom As Boolean
    Private pShowPrintDialog As Boolean
    Private pPrinter As crPrinter
    Private pRepType As ReportTypes
    ''' <summary>
    ''' Positional values read by ShowDefaultReport; which index means what depends on the report
    ''' type.
    ''' </summary>
    Private pExtra As ArrayList

    ''' <summary>
    ''' Replaced by a concrete report class in ShowDefaultReport; the instance created here stays in
    ''' use only when no Case in that method matches.
    ''' </summary>
    Private WithEvents oRpt As New ReportDocument

    ''' <summary>
    ''' Chooses both the report class in ShowDefaultReport and the caption list in TransLate;
    ''' CampCard and CampCardNotMated share one report class and differ only in the header resource
    ''' key.
    ''' </summary>
    Public Enum ReportTypes
        None = 0
        Policy = 1
        MatingList = 2
        MatingListLandscape = 3
        CampCard = 4
        MatingSummary = 5
        CampCardNotMated = 6
    End Enum

    ''' <summary>
    ''' Show is 1, so Print is 2 and EMail is 3.
    ''' </summary>
    Public Enum ShowType
        Show = 1
        Print
        EMail
    End Enum

    Public Sub New(RepType As ReportTypes, ID As Integer, _
                   Optional ByVal mode As ShowType = ShowType.Show, Optional ByVal stDate As Object = Nothing, _
                   Optional ByVal endDate As Object = Nothing, _
                   Optional ByRef PrinterName As crPrinter = Nothing, _
                   Optional ByVal ds As DataSet = Nothing, _
                   Optional ByVal Extra As ArrayList = Nothing, _
                   Optional ByVal ShowPrintDialog As Boolean = False)

        InitializeComponent()
        didZoom = False
        ' The fields must be set before ShowReport runs, because ShowDefaultReport reads pExtra
        ' and the Print branch reads pPrinter and pShowPrintDialog.
        pPrinter = PrinterName
        pID = ID
        pExtra = Extra
        pShowPrintDialog = ShowPrintDialog

        ' The whole display, print or export happens inside the constructor, so constructing the
        ' form is enough to produce the output.
        Call ShowReport(RepType, ID, mode, stDate, endDate, ds)
    End Sub

    Private Sub frmShowCrystal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call varGPMain.LoadResStrings("", Me, Nothing)
    End Sub

    Private Sub frmShowCrystal_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Start = False Then
            Start = True
            crMain.Zoom(90)
        End If
        ' The refresh runs on every activation, while the zoom to 90 runs only on the first.
        crMain.Refresh()

    End Sub

    Private Sub xbtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnClose.Click
        Me.Close()
    End Sub

    Private Sub xbtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnPrint.Click
        Me.crMain.PrintReport()
    End Sub

    Private Sub xbtnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnEmail.Click

        ' Passes the live report document, so the export dialog works on the report already filled
        ' and translated here.
        Using iExp As New xfrmReportExport(pRepType, pID, oRpt)
            iExp.ShowDialog(Me)
        End Using
    End Sub

    Public Sub ShowReport(RepType As ReportTypes, ID As Integer, _
                          Optional ByVal Mode As ShowType = ShowType.Show, _
                          Optional ByVal stDate As Object = Nothing, _
                          Optional ByVal endDate As Object = Nothing, _
                          Optional ByRef ds As DataSet = Nothing)

        ' When the check fails, nothing is loaded, shown or disposed.
        If varGPMain.CheatCheckOK(Nothing) = False Then Exit Sub

        pID = ID
        pRepType = RepType
        ' The only branch is Case Else, so every report type goes through ShowDefaultReport, which
        ' does its own switch on pRepType.
        Select Case RepType
            Case Else
                Call ShowDefaultReport(ds, ID)
        End Select

        ' Must follow ShowDefaultReport, because it edits text objects of the report object that
        ' method created.
        Call TransLate()

        Select Case Mode
            Case ShowType.Show
                ' Modal, so the form is disposed only after the user closes the viewer.
                Me.ShowDialog()
                Me.Dispose()
            Case ShowType.Print
                ' A blank or missing printer name leaves the report's own printer setting in
                ' place.
                If Not (pPrinter Is Nothing) Then
                    If pPrinter.PrinterName <> "" Then
                        oRpt.PrintOptions.PrinterName = pPrinter.PrinterName
                    End If
                End If
                ' With the dialog option the form must be shown first, so the viewer control can
                ' raise its own print dialog.
                If pShowPrintDialog Then
                    Me.Show()
                    Call xbtnPrint_Click(Nothing, Nothing)
                Else
                    ' One copy, uncollated; a start and end page of 0 and 0 prints all pages.
                    oRpt.PrintToPrinter(1, False, 0, 0)
                End If
                ' Writes the printer actually used back into the shared crPrinter object, so a
                ' caller holding it can reuse the choice for the next report.
                If Not (pPrinter Is Nothing) Then
                    pPrinter.PrinterName = oRpt.PrintOptions.PrinterName
                End If

                Me.Close()
            Case ShowType.EMail
                xbtnEmail_Click(Nothing, Nothing)
        End Select

        ' Runs for all three modes, so oRpt must not be used again once ShowReport returns.
        oRpt.Close()
        oRpt.Dispose()

    End Sub

    ''' <summary>
    ''' Setting a parameter the report does not define throws, and the empty Catch lets reports
    ''' without these parameters still load.
    ''' </summary>
    Private Sub LoadGeneralParams()
        Try
            ' Algemene parameters 
            oRpt.SetParameterValue("pAppName", varGPMain.appName)
            oRpt.SetParameterValue("pHerdName", varGPMain.herdName)
            ' The registered user name is prefixed with resource string 22 and a space.
            oRpt.SetParameterValue("pRegUser", varGPMain.getResString("22") & " " & varGPMain.regUser)
        Catch ex As Exception
            ' Dit is eintlik 'n geval van g'n parameter nie, want jy kon tog die 
            ' generaliewe nie wysig nie. Soos in g'n reports wat die parameters gebruik nie
        End Try
    End Sub

    ''' <summary>
    ''' Creates the report for pRepType, binds the main DataSet, sets parameters from pExtra, and
    ''' attaches the result to the viewer.
    ''' </summary>
    Private Sub ShowDefaultReport(ByRef ds As DataSet, ID As Integer)
        Select Case pRepType
            Case ReportTypes.Policy
                oRpt = New crPolicy
            Case ReportTypes.MatingList
                oRpt = New crMatinglist
            Case ReportTypes.MatingListLandscape
                oRpt = New crMatingListLandscape
            Case ReportTypes.CampCard, ReportTypes.CampCardNotMated
                oRpt = New crCampCard
            Case ReportTypes.MatingSummary
                oRpt = New crResultSummary
        End Select

        ' Every report type is forced to A4 paper.
        oRpt.PrintOptions.PaperSize = PaperSize.PaperA4
        ' Die "Hoof" dataset
        oRpt.SetDataSource(ds)

        ' Algemene parameters 
        Call LoadGeneralParams()

        ' Spesifieke Parameters
        Select Case pRepType
            Case ReportTypes.Policy
                ' Policy needs only index 0 of pExtra, the policy name.
                oRpt.SetParameterValue("pPolicyName", pExtra.Item(0))
            Case ReportTypes.MatingList, ReportTypes.MatingListLandscape
                Dim i As Integer
                ' Portrait gets 30 trait and 20 of each other slot, landscape 40 and 40. In
                ' portrait, index 0 is the run name, 1 the policy name, 2 the maximum number of
                ' traits, 3–32 the trait names, 33–52 pO, 53–72 pObj and 73–92 pB, so pExtra needs
                ' 93 entries; landscape needs 163.
                Dim MaxTraits As Integer = IIf(pRepType = ReportTypes.MatingListLandscape, 40, 30)
                Dim MaxOth As Integer = IIf(pRepType = ReportTypes.MatingListLandscape, 40, 20)

                oRpt.SetParameterValue("pPolicyRunName", pExtra.Item(0))
                oRpt.SetParameterValue("pPolicyName", pExtra.Item(1))
                oRpt.SetParameterValue("pMaxTraits", pExtra.Item(2))
                For i = 1 To MaxTraits
                    ' A Nothing trait name becomes an empty string; the other slots are passed
                    ' through unchanged.
                    oRpt.SetParameterValue("pT" & CStr(i) & "Name", IIf((pExtra.Item(i + 2) Is Nothing), "", pExtra.Item(i + 2)))
                Next i
                For i = 1 To MaxOth
                    ' The offset i + MaxTraits + 2 starts right after the last trait name, e.g.
                    ' portrait i = 1 reads index 33.
                    oRpt.SetParameterValue("pO" & CStr(i), pExtra.Item(i + MaxTraits + 2))
                Next i
                For i = 1 To MaxOth
                    oRpt.SetParameterValue("pObj" & CStr(i), pExtra.Item(i + MaxTraits + MaxOth + 2))
                Next i
                For i = 1 To MaxOth
                    oRpt.SetParameterValue("pB" & CStr(i), pExtra.Item(i + MaxTraits + 2 * MaxOth + 2))
                Next i
            Case ReportTypes.CampCard, ReportTypes.CampCardNotMated
                oRpt.SetParameterValue("pPolicyRunName", pExtra.Item(0))
                oRpt.SetParameterValue("pPolicyName", pExtra.Item(1))
                oRpt.SetParameterValue("pMaxBulls", pExtra.Item(2))
                oRpt.SetParameterValue("pIsBeef", varGPMain.data.IsBeef)
            Case ReportTypes.MatingSummary
                oRpt.SetParameterValue("pMatingRunName", pExtra.Item(0))
                oRpt.SetParameterValue("pPolicyName", pExtra.Item(1))
                oRpt.SetParameterValue("pBullsUsed", pExtra.Item(2))
                oRpt.SetParameterValue("pBullsNotUsed", pExtra.Item(3))
                oRpt.SetParameterValue("pCowsUsed", pExtra.Item(4))
                oRpt.SetParameterValue("pCowsNotUsed", pExtra.Item(5))
                oRpt.SetParameterValue("pVARAvailable", varGPMain.data.VarAvailable)

        End Select

        ' The group tree and the refresh button are hidden before the report is attached to the
        ' viewer.
        crMain.DisplayGroupTree = False
        crMain.ShowRefreshButton = False
        crMain.ReportSource = oRpt
    End Sub

    ''' <summary>
    ''' Shared captions added to every list. SortedList.Add throws on a duplicate key, so the
    ''' per-type lists must not reuse these six keys.
    ''' </summary>
    Private Sub AddGeneralTranslations(ByRef objList As SortedList)

        objList.Add("GtxtName", "crName")
        objList.Add("GtxtAddress", "crAddress")
        objList.Add("GtxtKeeper", "crKeeper")
        objList.Add("GtxtContact", "crContact")
        objList.Add("GtxtTel", "crTel")
        objList.Add("GtxtEMail", "crEMail")

    End Sub

    ''' <summary>
    ''' Each value is the prefix joined to a number, so with "cr1_" the key tH looks up resource
    ''' "cr1_0" and tBreed looks up "cr1_14".
    ''' </summary>
    Private Function GetPolicyTranslateList(prefix As String) As SortedList
        Dim objList As New SortedList

        AddGeneralTranslations(objList)

        ' Keys name text objects in the report and values are resource keys that TransLate looks
        ' up.
        objList.Add("tH", prefix & 0)
        ' Master Grid Col Captions
        objList.Add("tPN", prefix & 1)
        objList.Add("tA", prefix & 2)
        objList.Add("tTN", prefix & 3)
        objList.Add("tAA", prefix & 4)
        objList.Add("tAvg", prefix & 5)
        objList.Add("tStd", prefix & 6)
        objList.Add("tO", prefix & 7)
        objList.Add("tP", prefix & 8)
        objList.Add("tMin", prefix & 9)
        objList.Add("tOpt", prefix & 10)
        objList.Add("tMax", prefix & 11)
        objList.Add("tARC", prefix & 12)
        objList.Add("tHerd", prefix & 13)
        objList.Add("tBreed", prefix & 14)

        Return objList
    End Function

    Private Function GetMatingListTranslateList(prefix As String) As SortedList
        Dim objList As New SortedList

        AddGeneralTranslations(objList)

        objList.Add("tH", prefix & 0)
        ' Master Grid Col Captions
        objList.Add("tN", prefix & 1)
        objList.Add("tID", prefix & 2)
        objList.Add("tM", prefix & 3)
        ' Sheep herds take a separate EBV caption resource, "cr2_4s" instead of "cr2_4".
        If varGPMain.data.IsSheep Then
            objList.Add("tEBV", prefix & "4s")
        Else
            objList.Add("tEBV", prefix & 4)
        End If
        objList.Add("tO", prefix & 5)
        objList.Add("tHerd", prefix & 6)
        objList.Add("tBreed", prefix & 7)
        objList.Add("tF", prefix & 8)
        objList.Add("tBO", prefix & 9)

        Return objList
    End Function

    Private Function GetCampCardTranslateList(prefix As String) As SortedList
        Dim objList As New SortedList

        AddGeneralTranslations(objList)

        ' Master Grid Col Captions
        objList.Add("tH", prefix & IIf(pRepType = ReportTypes.CampCard, 0, "0_nm"))
        objList.Add("tN", prefix & 1)
        objList.Add("tF", prefix & 2)
        objList.Add("tC1", prefix & 3)
        objList.Add("tC2", prefix & 4)
        objList.Add("tC3", prefix & 5)
        objList.Add("tC4", prefix & 6)
        objList.Add("tC5", prefix & 7)
        objList.Add("tC6", prefix & 8)
        objList.Add("tC7", prefix & 9)
        objList.Add("tC8", prefix & 10)
        objList.Add("tC9", prefix & 11)
        objList.Add("tC10", prefix & 12)
        objList.Add("tI1", prefix & 13)
        objList.Add("tI2", prefix & 14)
        objList.Add("tErr", prefix & 15)
        objList.Add("tE1", prefix & 16)
        objList.Add("tE2", prefix & 17)
        objList.Add("tE3", prefix & 18)
        objList.Add("tE4", prefix & 19)
        objList.Add("tE5", prefix & 20)
        objList.Add("tE6", prefix & 21)
        objList.Add("tE7", prefix & 22)
        objList.Add("tE8", prefix & 23)
        ' The resource numbers are not in caption order: tE9–tE11 use 32–34, tE12 uses 38,
        ' tD9–tD12 use 35–37 and 39, and tBO uses 40.
        objList.Add("tE9", prefix & 32)
        objList.Add("tE10", prefix & 33)
        objList.Add("tE11", prefix & 34)
        objList.Add("tE12", prefix & 38)
        objList.Add("tD1", prefix & 24)
        objList.Add("tD2", prefix & 25)
        objList.Add("tD3", prefix & 26)
        objList.Add("tD4", prefix & 27)
        objList.Add("tD5", prefix & 28)
        objList.Add("tD6", prefix & 29)
        objList.Add("tD7", prefix & 30)
        objList.Add("tD8", prefix & 31)
        objList.Add("tD9", prefix & 35)
        objList.Add("tD10", prefix & 36)
        objList.Add("tD11", prefix & 37)
        objList.Add("tD12", prefix & 39)
        objList.Add("tE13", prefix & 41)  ' Carcass
        objList.Add("tD13", prefix & 42)
        objList.Add("tE14", prefix & 43)
        objList.Add("tD14", prefix & 44)

        objList.Add("tBO", prefix & 40)

        Return objList
    End Function

    Private Function GetMatingSummaryTranslateList(prefix As String) As SortedList
        Dim objList As New SortedList

        AddGeneralTranslations(objList)

        ' Master Grid Col Captions
        objList.Add("tH", prefix & 0)
        objList.Add("tPN", prefix & 1)
        objList.Add("tA", prefix & 2)
        objList.Add("tTN", prefix & 3)
        objList.Add("tO", prefix & 4)
        objList.Add("tP", prefix & 5)
        objList.Add("tMin", prefix & 6)
        objList.Add("tOpt", prefix & 7)
        objList.Add("tMax", prefix & 8)
        objList.Add("tMR", prefix & 9)
        objList.Add("tB", prefix & 10)
        objList.Add("tBN", prefix & 11)
        objList.Add("tC", prefix & 12)
        objList.Add("tCN", prefix & 13)
        objList.Add("tB1", prefix & 14)
        ' tB1 and tB2 deliberately read the same resource 14.
        objList.Add("tB2", prefix & 14) ' sal vir totaal ouderdom verkeerdelik op berekende kolom wys maar andersins ok
        objList.Add("tR", prefix & 15)
        objList.Add("tRAv", prefix & 16)
        objList.Add("tRS", prefix & 17)
        objList.Add("tRB", prefix & 18)
        objList.Add("tRI", prefix & 19)
        objList.Add("tRA", prefix & 20)
        ' GW & BM
        objList.Add("tARC", prefix & 22)
        objList.Add("tHerd", prefix & 23)
        objList.Add("tBreed", prefix & 24)
        objList.Add("tGW", prefix & 25)
        objList.Add("tGWDesc", prefix & 26)
        ' An array value means the text object lives in a subreport: element 0 is the subreport
        ' name and element 1 the resource key.
        objList.Add("tBM", New Object() {"crSUBBlocks", prefix & 21})

        Return objList
    End Function


    ''' <summary>
    ''' Replaces report captions with resource strings, turning each "[NL]" into a line break.
    ''' </summary>
    Private Sub TransLate()
        Dim i As Integer
        Dim txt As String
        Dim objList As SortedList = Nothing

        Select Case pRepType
            Case ReportTypes.Policy
                objList = GetPolicyTranslateList("cr1_")
            Case ReportTypes.MatingList, ReportTypes.MatingListLandscape
                objList = GetMatingListTranslateList("cr2_")
            Case ReportTypes.CampCard, ReportTypes.CampCardNotMated
                objList = GetCampCardTranslateList("cr3_")
            Case ReportTypes.MatingSummary
                objList = GetMatingSummaryTranslateList("cr4_")
        End Select

        If Not objList Is Nothing Then
            Dim rObjs As ReportObjects
            Dim oRepO As ReportDocument

            ' SortedList walks its entries in key order, not the order they were added; order does
            ' not matter because each entry sets its own object.
            For i = 0 To objList.Count - 1
                ' we need to find out which object list (can be subreport)
                ' the item belongs to and if the language parameter is used
                If TypeOf (objList.GetByIndex(i)) Is Array Then
                    txt = Replace(varGPMain.getResString(objList.GetByIndex(i)(1)), "[NL]", ControlChars.CrLf)
                    rObjs = oRpt.ReportDefinition.ReportObjects
                    ' Opens the subreport whose object name and subreport name are both element 0.
                    ' This lookup runs before the Try, so only the assignment below is guarded.
                    oRepO = DirectCast(rObjs.Item(objList.GetByIndex(i)(0)), CrystalDecisions.CrystalReports.Engine.SubreportObject).OpenSubreport(objList.GetByIndex(i)(0))

                Else
                    ' just get the language translation for this control
                    txt = Replace(varGPMain.getResString(objList.GetByIndex(i)), "[NL]", ControlChars.CrLf)
                    oRepO = oRpt
                End If

                Try
                    ' Keys starting with "p" are treated as parameters and always set on the main
                    ' report, even when the entry named a subreport.
                    If Mid(objList.GetKey(i), 1, 1) = "p" Then
                        oRpt.SetParameterValue(objList.GetKey(i), txt)
                    Else
                        ' A missing object, or one that is not a TextObject, throws here and is
                        ' skipped, so one bad key does not stop the remaining captions.
                        DirectCast(oRepO.ReportDefinition.ReportObjects.Item(objList.GetKey(i)), TextObject).Text = txt
                    End If
                Catch ex As Exception
                End Try

            Next i
        End If

    End Sub


End Class
