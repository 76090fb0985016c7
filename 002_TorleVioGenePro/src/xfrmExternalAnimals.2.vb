Partial Public Class xfrmExternalAnimals

    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent so the designer-created components already exist.
        oleCon.ConnectionString = varGPMain.ConString
        varGPMain.LoadQuickAnimals(dsQA, True, True, True, True, False)

    End Sub


End Class
