' Provides two helpers for grids and lists: a one-item popup menu for a GridView that passes
' clicks to its owner through an event, and an IComparer that orders objects by the numeric value
' of their Difference member. The menu raises MenuClick before the base click handling runs, so
' subscribers see each click first. The sorter reads Difference late-bound, so it accepts any
' object that exposes that member.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Menu
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.UI
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.CallType
Imports System.Collections
Imports GPLib.clUserQueries
Imports System.IO.Compression
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Collections.Generic
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu

#Region "Code Classes"

Public Class clMatingsPopupMenu
    Inherits GridViewMenu
    Public Sub New(ByVal view As GridView)
        MyBase.New(view)
    End Sub

    Public Event MenuClick(ByVal sender As Object, ByVal e As EventArgs)
    Protected Overrides Sub CreateItems()
        ' Clearing first leaves the menu holding only the single item built below whenever its
        ' items are created.
        Items.Clear()
        ' The caption is looked up in varGPMain under "334", the tag "1" identifies the item, and
        ' True starts a new group.
        Me.Items.Add(CreateMenuItem(varGPMain("334"), Nothing, "1", True))
    End Sub
    Protected Overrides Sub OnMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent MenuClick(sender, e)

        If RaiseClickEvent(sender, Nothing) Then
        End If
    End Sub


End Class
Public Class BullChoiceSorter : Implements IComparer
    ''' <summary>
    ''' True swaps the operands in Compare, so larger Difference values sort first.
    ''' </summary>
    Private pDesc As Boolean
    Public Sub New(ByVal Descending As Boolean)
        pDesc = Descending
    End Sub
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' Any failure, such as a missing Difference member or a non-numeric value,
        ' returns 0 and treats the pair as equal.
        Try

            If pDesc Then
                ' The Difference values are compared directly, so scores that differ
                ' by any amount keep their order.
                Return CDbl(y.Difference).CompareTo(CDbl(x.Difference))
            Else
                ' In ascending order, Difference 2.5 against 4 gives a negative result, so x sorts
                ' first.
                Return CDbl(x.Difference).CompareTo(CDbl(y.Difference))
            End If

        Catch
        End Try
    End Function
End Class

#End Region
