''' <summary>
''' Decides at load time whether this browser form is used, based on how many entries the company
''' viewer's list holds. With none, registration is brought forward; with several, the viewer stays
''' up for a choice. With exactly one, the viewer is hidden, a common folder is ensured and the
''' embedded browser opens webaddr, which must already hold the address. Buttons and menu items then
''' drive the browser's history, page setup and print dialogs, open help pages externally, or end
''' the program.
''' </summary>
Public Class frmWebAL
    Private Sub frmWebAL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The viewer's list count picks the path below; for example, a count of 1 skips both
        ' branches and reaches navigation.
        frmCompanyViewer.Show()
        If frmCompanyViewer.ListBox1.Items.Count = 0 Then
            ' No entries: this form and the viewer both leave the screen so only registration
            ' remains in front.
            Me.SendToBack()
            Me.Hide()
            frmCompanyViewer.Close()
            frmRegister.BringToFront()
            Return
        ElseIf frmCompanyViewer.ListBox1.Items.Count > 1 Then
            ' Several entries: only this form hides, leaving the viewer in front for a choice.
            Me.SendToBack()
            Me.Hide()
            frmCompanyViewer.BringToFront()
            Return
        End If
        frmCompanyViewer.Hide()
        ' The folder is created before the page loads.
        ShareFolder()
        WebBrowser1.Navigate(webaddr)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' GoForward and GoBack do nothing when there is no history in that direction.
        WebBrowser1.GoForward()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.ShowPageSetupDialog()
    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Saving persists the account value across restarts.
        My.Settings.webaccount = "trial.lorranix.example"
        My.Settings.Save()
    End Sub

    Private Sub AboutUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem.Click
        frmAboutUs.Show()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.webaccount = "trial.lorranix.example"
        My.Settings.Save()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        WebBrowser1.ShowPageSetupDialog()
    End Sub

    Private Sub PrinterSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterSetupToolStripMenuItem.Click
        WebBrowser1.ShowPrintDialog()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub TrainingVideosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingVideosToolStripMenuItem.Click
        ' Process.Start with a URL opens it in the system's default browser, outside this form.
        System.Diagnostics.Process.Start("http://lorranix.example/training-videos")
    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://lorranix.example/LorraNixGuides/")
    End Sub

    Private Sub ShareFolder()
        Try
            ' Any failure, such as lacking write access under Program Files, is only shown as a
            ' message, and loading continues to navigation.
            If System.IO.Directory.Exists("C:\Program Files\Common Files\wal") = False Then
                System.IO.Directory.CreateDirectory("C:\Program Files\Common Files\wal")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub NewPackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPackToolStripMenuItem.Click
        ' Registration opens as a separate form while this one stays open.
        frmRegister.Show()
    End Sub
End Class
