Option Strict Off
Option Explicit On

'''<summary>
'''DataSet type of xfrmPolicyRunSetup.dsPolicyRun; no code reads a table from it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dsPolicyRuns
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsPolicyRuns"
        Me.Namespace = "http://tempuri.org/dsPolicyRuns.xsd"
    End Sub
End Class
