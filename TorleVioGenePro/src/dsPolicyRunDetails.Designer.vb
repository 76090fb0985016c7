Option Strict Off
Option Explicit On

'''<summary>
'''DataSet type of xfrmPolicyRunSetup.dsDetails; daDetails.Fill makes its table PolicyRunDetails.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dsPolicyRunDetails
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsPolicyRunDetails"
        Me.Namespace = "http://tempuri.org/dsPolicyRunDetails.xsd"
    End Sub
End Class
