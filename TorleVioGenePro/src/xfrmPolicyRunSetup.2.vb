Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

    Private ActionStep As Integer = 1
    Private addingNewPolicy As Boolean = False
    ''' <summary>
    ''' Cows and bulls each get their own dataset instance, so loading one never clears the other.
    ''' </summary>
    Private cows As New dsAnimalDetails
    Private bulls As New dsAnimalDetails
    Private MatingMoved As Boolean = False

#Region " Control Dragging variables "

    Private drag As Boolean = False

#End Region

#Region "The Group Section Table - Used for sorting animals"

    'A dummy table used as a section rank table to sort animals instead of using
    'an animal object when creating a list of bulls for a mating
    'This way we can avoid the overhead of an animal object since we only need
    'section sequence, available date, sire index and base table members
    'This way we can also avoid having a separate data table and data set for bulls
    'alone when creating the list of bulls for a mating.

    Private SectionRank As New SortedList             'The section rank table - lookup table

#End Region

#Region " The Mating Pop-up menu - We create a class to hold it "

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the matings grid does not exist yet
    ''' here. The constructor replaces this instance once the grid is created.
    ''' </summary>
    Private WithEvents MatingsMenu As New clMatingsPopupMenu(Nothing)

#End Region

    Public Sub New(ByVal PolicyID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This must follow InitializeComponent, because oleCon is created there. Every adapter on
        ' the form uses this connection.
        oleCon.ConnectionString = varGPMain.ConString()
        'prepare a dataset of active quick priorities for use in several places
        'in code
        varGPMain.LoadQuickPriorities(dsPriorities)

        'lets get the starting policy ID and assign it to a class variable specifically
        'to handle click on X (cancel) button
        StartPolicyID = PolicyID

        'now we need all our settings

        Call varGPMain.LoadSettings()

        'instantiate the matings popup menu class
        'so that we can control it's display
        MatingsMenu = New clMatingsPopupMenu(xabgvMatings)
        'create the section rank table
        'needed for sorting animal lists
        SectionRank.Add("", 0)
        ' Each key must be unique, because SortedList.Add throws ArgumentException on a duplicate
        ' and the form would fail to construct. Values may repeat. The list keeps its keys in
        ' alphabetical order, not rank order, so rank must be read from the value, never from
        ' position.
        SectionRank.Add("80", 1)
        SectionRank.Add("98", 2)
        SectionRank.Add("99", 3)
        SectionRank.Add("NFR", 4)
        SectionRank.Add("MS", 5)
        SectionRank.Add("COMM", 6)
        SectionRank.Add("PEN", 7)
        SectionRank.Add("BS", 8)
        SectionRank.Add("FA", 9)
        SectionRank.Add("FR", 11)
        SectionRank.Add("FS", 12)
        ' Ranks 10, 13 and 14 are unused, so a new section can be slotted in without renumbering.
        SectionRank.Add("F0", 15)
        SectionRank.Add("F1", 16)
        SectionRank.Add("F2", 17)
        SectionRank.Add("F3", 18)
        SectionRank.Add("F4", 19)
        SectionRank.Add("RA", 20)
        ' RA, RB and A all share rank 20, and FB and SP share 23, so rank alone does not order
        ' animals within these sections.
        SectionRank.Add("RB", 20)
        SectionRank.Add("A", 20)
        SectionRank.Add("B", 21)
        SectionRank.Add("C", 22)
        SectionRank.Add("FB", 23)
        SectionRank.Add("SP", 23)

        'enable keypreview so we can capture enter key for picklists etc
        KeyPreview = True

    End Sub

    'XtraForm overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose. The base class is disposed in both
        ' cases.
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
