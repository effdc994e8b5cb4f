' Lists each subfolder of the wal folder under Common Files as a company and routes the user
' onward from that list. On load, no folders sends the user to frmRegister, exactly one picks that
' company at once, and more than one waits for a choice. A choice by button or double-click stores
' the name in compname, builds webaddr from it and hands off to frmWebAL, hiding this form.
Imports System.IO
Public Class frmCompanyViewer

    Private Sub frmCompanyViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub frmCompanyViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Not Directory.Exists("C:\Program Files\Common Files\wal") Then Directory.CreateDirectory("C:\Program Files\Common Files\wal")
            Dim di As New DirectoryInfo("C:\Program Files\Common Files\wal")
            Dim aryFi As FileInfo() = di.GetFiles()
            ' Only subfolder names become list items, so each registered company is one folder.
            Dim dirs As String() = Directory.GetDirectories("C:\Program Files\Common Files\wal")
            Dim d As String
            For Each d In dirs
                ListBox1.Items.Add(Path.GetFileName(d))
            Next
            ' Exit Sub keeps Me.Select below from running on a form that was just hidden.
            If ListBox1.Items.Count = 0 Then frmRegister.Show() : Me.Hide() : Exit Sub
            If ListBox1.Items.Count = 1 Then
                compname = ListBox1.Items(0)
                webaddr = compname & ".lorranix.example"
                frmWebAL.Show() : Me.Hide() : Exit Sub
            End If
            Me.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdlogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin.Click
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        compname = ListBox1.SelectedItem
        ' The pack name becomes the host name, so pack "Acme" gives "Acme.lorranix.example".
        webaddr = compname & ".lorranix.example"
        frmWebAL.WebBrowser1.Navigate(webaddr)
        frmWebAL.Show()
        Me.Hide()
    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        End
    End Sub

    ''' <summary>
    ''' These are the same steps as the login button, so double-clicking an entry acts like
    ''' selecting it and pressing login.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        compname = ListBox1.SelectedItem
        webaddr = compname & ".lorranix.example"
        frmWebAL.WebBrowser1.Navigate(webaddr)
        frmWebAL.Show()
        Me.Hide()
    End Sub
End Class
