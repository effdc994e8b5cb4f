Imports LorraNix.My

''' <summary>
''' Uses the default form instances, reset by StartIn, to drive menu items as a user would.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub HelpAboutAndFileNewPackShowTheirForms()
        ' A single pack makes the main form open directly, so its menu is usable at once.
        StartIn("Acme")
        MyProject.Forms.frmWebAL.Show()
        MyProject.Forms.frmWebAL.AboutUsToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.frmAboutUs.Visible)
        ' New pack opens the registration form even when a pack already exists.
        MyProject.Forms.frmWebAL.NewPackToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.frmRegister.Visible)
    End Sub
End Class
