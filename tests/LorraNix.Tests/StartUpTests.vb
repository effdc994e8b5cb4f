Imports System.IO
Imports LorraNix.My

Public Class StartUpTests
    <Fact>
    Public Sub StartRoutesByTheNumberOfPacks()
        ' With no pack folders, showing the main form routes to registration.
        StartIn()
        MyProject.Forms.frmWebAL.Show()
        Assert.True(MyProject.Forms.frmRegister.Visible)

        StartIn()
        ' A plain file at the pack folder path makes the lookup fail, and the message shown names
        ' that path.
        File.WriteAllText(WalFolder, "")
        Assert.Contains(WalFolder, MessageOf(AddressOf MyProject.Forms.frmWebAL.Show))

        ' Exactly one pack opens directly: name and address are set and the list stays hidden.
        StartIn("Acme")
        MyProject.Forms.frmWebAL.Show()
        Assert.Equal("Acme", LorraNix.compname)
        Assert.Equal("Acme.lorranix.example", LorraNix.webaddr)
        Assert.False(MyProject.Forms.frmCompanyViewer.Visible)

        StartIn("Acme", "Beta")
        MyProject.Forms.frmWebAL.Show()
        Assert.True(MyProject.Forms.frmCompanyViewer.Visible)
        ' Sorted first because the order of the listed folders is not fixed.
        Assert.Equal({"Acme", "Beta"}, MyProject.Forms.frmCompanyViewer.ListBox1.Items.Cast(Of String)().OrderBy(Function(n) n))
    End Sub
End Class
