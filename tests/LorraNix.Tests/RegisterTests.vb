Imports System.IO
Imports LorraNix.My

Public Class RegisterTests
    ''' <summary>
    ''' Reuses the same default form instance across calls after one StartIn, overwriting both
    ''' fields each time.
    ''' </summary>
    Private Function RegisterMessage(ByVal packName As String, ByVal code As String) As String
        Dim register = MyProject.Forms.frmRegister
        register.Show()
        register.txtcompname.Text = packName
        register.txtregcode1.Text = code
        Return MessageOf(AddressOf register.cmdregister.PerformClick)
    End Function

    <Fact>
    Public Sub RefusedCodesShowWhyAndMakeNoPack()
        ' Starting with no packs means any folder found at the end was made by a refused code.
        StartIn()
        ' Blank name or a whitespace-only code both hit the empty-field check before the code is
        ' examined.
        Assert.Equal("Please Enter the Company name and License key", RegisterMessage("", "X010203ZZ-ZZ0000"))
        Assert.Equal("Please Enter the Company name and License key", RegisterMessage("Acme", " "))
        Assert.Equal("Invalid code", RegisterMessage("Acme", "X010203ZZ-ZZWRONG0000"))
        ' Trim is needed because this message carries surrounding whitespace.
        Assert.Equal("Invalid Registration Code", RegisterMessage("Acme", "X0102039A-2ZWRONG0000").Trim())
        ' The message echoes part of the supplied code, so it contains AA/BB/CC.
        Assert.Contains("AA/BB/CC", RegisterMessage("Acme", "XAABBCC9A-2ZWRONG0000"))
        Assert.Empty(Directory.GetDirectories(WalFolder))
    End Sub
End Class
