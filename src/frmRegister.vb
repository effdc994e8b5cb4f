' Registers a company by checking a license key against the typed company name. On success it
' creates a folder named after the company under the wal folder, which frmCompanyViewer later
' lists. The key is read by position: a date field, a four-character code built from two slices
' that must match a fixed set, and a tail that must equal a string derived from the name. Closing
' this form ends the whole application.
Imports System.IO
Public Class frmRegister

    Private Sub frmRegister_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Directory.Exists("C:\Program Files\Common Files\wal") Then Directory.CreateDirectory("C:\Program Files\Common Files\wal")

    End Sub

    Private Sub cmdregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdregister.Click
        Dim monthdate As String
        Dim yeardate As String
        Dim validcheck As String
        Dim dateone As Date
        Dim codelen As Single
        Dim s As Single
        Dim datestr As String
        Dim regcode As String
        Dim cchk As Single
        Dim buddchk As String
        Dim chk As String
        Dim ok As String
        Dim dateoft As String
        Dim folder As String
        Try
            If Trim(txtregcode1.Text) = "" Or Trim(txtcompname.Text) = "" Then MsgBox("Please Enter the Company name and License key", 64) : Exit Sub

            ' Characters 2-3, 4-5 and 6-7 are joined with slashes into a date string; if it does
            ' not convert to a date, the conversion throws and the Catch shows its message.
            datestr = Microsoft.VisualBasic.Left(txtregcode1.Text, 7)
            monthdate = Mid(datestr, 2, 2)
            yeardate = Mid(datestr, 4, 2)
            dateoft = Microsoft.VisualBasic.Right(datestr, 2)
            dateone = FormatDateTime(monthdate & "/" & yeardate & "/" & dateoft, DateFormat.ShortDate)

            validcheck = Mid(Trim(txtregcode1.Text), 10, 1)
            regcode = ""
            ' Characters 8-9 and 11-12 form the code, and character 10 is skipped.
            regcode = regcode & Mid(Trim(txtregcode1.Text), 8, 2)
            regcode = regcode & Mid(Trim(txtregcode1.Text), 11, 2)
            Select Case regcode
                Case "9A2Z", "5G1P", "8Q4W", "7B0Z", "3Q6W"
                Case Else
                    MsgBox("Invalid code", 16) : Exit Sub
            End Select


            codelen = Len(Trim(txtcompname.Text))
            chk = Trim(txtcompname.Text)
            ok = Microsoft.VisualBasic.Left(chk, 1)
            chk = Mid(chk, 2)
            ' At every sixth position, unless the character is a space, parenthesis or period, the
            ' running ASCII sum is appended, then the character itself, and the sum restarts. For
            ' example, "Ab" gives "A" followed by 98, which is "A98".
            For s = 2 To codelen
                buddchk = Microsoft.VisualBasic.Left(chk, 1)
                If s Mod 6 = 0 Then
                    Select Case Asc(buddchk)
                        Case 32, 40, 41, 46
                        Case Else
                            ok = ok & cchk & Chr(Asc(buddchk))
                            cchk = 0
                            chk = Mid(chk, 2)
                            Continue For
                    End Select
                End If
                cchk = cchk + Asc(buddchk)
                chk = Mid(chk, 2)
            Next
            ok = ok & cchk
            folder = Path.Combine("C:\Program Files\Common Files\wal", txtcompname.Text)
            ' The tail starts at character 13 and is the key length minus 16 long, so it stops
            ' before the last four characters.
            If Mid(Trim(txtregcode1.Text), 13, Len(txtregcode1.Text) - 16) = ok Then

                If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
                MsgBox("Registered Successfully", 64)
                End
            Else
                MsgBox("Invalid Registration Code ", 16)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://lorranix.example/registration")
    End Sub
End Class
