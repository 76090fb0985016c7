Imports DevExpress.Utils

Public Class xfrmAbout
  Private Sub xfrmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' The caption assignments below run after this call, so their values are the ones the form
    ' keeps.
    varGPMain.LoadResStrings("", Me)

    ' Both the title and lblVer start from appName, and only the title gets the user suffix.
    Me.Text = varGPMain.appName
    lblVer.Text = varGPMain.appName
    ' The registered user is shown in the title, after the program's name and version.
    Me.Text &= " - " & varGPMain.getResString("22") & " " & varGPMain.regUser

    ' The link caption is resource 167, and clicking it puts resource 168 into lbl1.
    xlnkLicence.Text = varGPMain.getResString(167)
    ' This text is both the caption shown and the address opened in web_LinkClicked, so changing
    ' it changes both.
    web.Text = "http://www.dorrifen.example"

    ' The text is rebuilt on every load, and each vbCrLf pair leaves a blank line between
    ' sections.
    m.Text = "COPYRIGHT:" & vbCrLf & _
    "DorriFen (TM) [Genetics] Software and all related material is the intellectual property of TorleVio CC. Related material include, but are not limited to: The DorriFen (TM) Trademark, DorriFen [Genetics] Software, the DorriFen [Genetics] Software Database, software sources, formulas and correction factors and constants used in formulas. No unauthorized copy or use of the material is allowed in any form." & vbCrLf & vbCrLf & _
    "INDEMNITY:" & vbCrLf & "Users use this product on own risk. TorleVio CC will take no responsibility for any damages, financial or non-financial, directly of indirectly, due to the use of the product or use of data and information supplied by the product." & vbCrLf & vbCrLf & _
    "It must be emphasized that the calculation of progeny averages, when sires are mated to females, is not an exact science. DorriFen [Genetics] thus gives great guidance to the breeder on mating selections, but it cannot guarantee that the outcome will be as said. In the first place, breeding values, that forms the backbone of calculations in DorriFen [Genetics], are influenced by many factors. For example the number of progeny that were tested, the composition of animals in tests, the accuracy of record keeping, etc, etc. Even though breeding values can be calculated very accurately, genetics in breeding dictates that a progeny can be breed that are distinctly different from what one can expect by looking at the breeding values of the sire and dam involved in the mating. " & vbCrLf & vbCrLf & _
    "All agents and employees of and stakeholders of TorleVio CC are included in this indemnity, also in personal capacity. " & vbCrLf & vbCrLf & _
    "The product includes: The DorriFen [Genetics] Software and all related material, including but not limited to: The DorriFen [Genetics] installation CD, manual, marketing material and packaging. " & vbCrLf

  End Sub

  Private Sub xbtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnClose.Click
    Me.Close()
  End Sub

  Private Sub web_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles web.LinkClicked
    xhl.ShowBrowser(web.Text)
  End Sub

  Private Sub xlnkLicence_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles xlnkLicence.LinkClicked
    lbl1.Text = varGPMain.getResString(168)
    txtLicence.Visible = True
    m.Visible = False
  End Sub
End Class
