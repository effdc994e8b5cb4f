Imports System.Reflection
Imports LorraNix.My

Public Class PackListTests
    <Fact>
    Public Sub LoginAndDoubleClickOpenTheSelectedPack()
        ' OnDoubleClick is protected, so reflection raises the list box's double-click without
        ' simulating mouse input.
        Dim doubleClick = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        StartIn("Acme", "Beta")
        MyProject.Forms.frmWebAL.Show()
        ' With nothing selected, login and double-click must leave the web address unset and keep
        ' the pack list open.
        MyProject.Forms.frmCompanyViewer.cmdlogin.PerformClick()
        doubleClick.Invoke(MyProject.Forms.frmCompanyViewer.ListBox1, {EventArgs.Empty})
        Assert.Null(LorraNix.webaddr)
        Assert.True(MyProject.Forms.frmCompanyViewer.Visible)

        ' Each pass rebuilds the forms and opens a different pack by a different route: Beta
        ' through the login button, Acme through double-click.
        For Each pack As String In {"Beta", "Acme"}
            StartIn("Acme", "Beta")
            MyProject.Forms.frmWebAL.Show()
            Dim viewer = MyProject.Forms.frmCompanyViewer
            ' Selection by value works because the list holds pack folder names as plain strings.
            viewer.ListBox1.SelectedItem = pack
            If pack = "Beta" Then
                viewer.cmdlogin.PerformClick()
            Else
                doubleClick.Invoke(viewer.ListBox1, {EventArgs.Empty})
            End If
            Assert.Equal(pack, LorraNix.compname)
            ' The address is the pack name with the fixed domain appended, so Beta gives
            ' Beta.lorranix.example.
            Assert.Equal(pack & ".lorranix.example", LorraNix.webaddr)
            Assert.True(MyProject.Forms.frmWebAL.Visible)
            Assert.False(viewer.Visible)
        Next
    End Sub
End Class
