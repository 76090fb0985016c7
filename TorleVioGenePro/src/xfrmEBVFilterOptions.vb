Public Class xfrmEBVFilterOptions

    ''' <summary>True once the trait layout was written to SavedStuff and applied to TraitList.</summary>
    Public DidSave As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        varGPMain.LoadResStrings("", Me)

        ' All traits in ViewPos order: ID holds DBFieldPos, DisplayOrder is renumbered 1..n so
        ' that Up/Down can swap it.
        Dim i As Integer
        varGPMain.LoadQuickTraitList(dsTraits, True)
        For i = 0 To dsTraits.Lists.Rows.Count - 1
            dsTraits.Lists.Rows(i).Item("DisplayOrder") = i + 1
        Next i
        dsTraits.Lists.DefaultView.Sort = "DisplayOrder"
        For i = 0 To xclTraits.ItemCount - 1
            xclTraits.SetItemChecked(i, varGPMain.GetTraitByDBFieldPos(xclTraits.GetItemValue(i)).Visible <> 0)
        Next i
    End Sub

    Private Sub MoveTrait(ByVal Dist As Integer)
        Dim i As Integer = xclTraits.SelectedIndex
        If i < 0 Or i + Dist < 0 Or i + Dist >= xclTraits.ItemCount Then Exit Sub
        Dim rowA As DataRow = dsTraits.Lists.DefaultView(i).Row
        Dim rowB As DataRow = dsTraits.Lists.DefaultView(i + Dist).Row
        rowA.Item("DisplayOrder") = i + Dist + 1
        rowB.Item("DisplayOrder") = i + 1
        xclTraits.SelectedIndex = i + Dist
    End Sub

    Private Sub xbtnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnUp.Click
        MoveTrait(-1)
    End Sub

    Private Sub xbtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnDown.Click
        MoveTrait(1)
    End Sub

    ''' <summary>
    ''' Writes "DBFieldPos,Y|N,ViewPos;..." (Y = shown, ViewPos = place in the list) as the one
    ''' SavedStuff row for this SourceType and data.SubType, then applies it to TraitList.
    ''' </summary>
    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click
        Dim Data As String = ""
        Dim i As Integer
        For i = 0 To xclTraits.ItemCount - 1
            If i > 0 Then Data = Data & ";"
            Data = Data & xclTraits.GetItemValue(i) & "," & IIf(xclTraits.GetItemChecked(i), "Y", "N") & "," & (i + 1)
        Next i

        Dim cmd As New OleDb.OleDbCommand("DELETE FROM SavedStuff WHERE Context=? AND i1=?", varGPMain.GetNewCon)
        cmd.Parameters.AddWithValue("Context", CInt(varGPMain.SourceType))
        cmd.Parameters.AddWithValue("i1", varGPMain.data.SubType)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "INSERT INTO SavedStuff (Context, i1, Data) VALUES (?, ?, ?)"
        cmd.Parameters.AddWithValue("Data", Data)
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()

        varGPMain.ApplyUserTraitOptions()
        DidSave = True
        Me.Close()
    End Sub

End Class
