Imports System.IO
Imports System.Reflection
Imports LorraNix.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a fresh working folder holding the named pack folders, and fresh default forms.
''' </summary>
Module Packs
    ''' <summary>
    ''' Absolute folder where the program looks for packs; tests create real directories here, which
    ''' is why the assembly attribute above turns parallel test runs off.
    ''' </summary>
    Public Const WalFolder As String = "C:\Program Files\Common Files\wal"

    ''' <summary>
    ''' Also clears the shared pack name and address so a value set by one scenario cannot satisfy
    ''' the next scenario's assertions.
    ''' </summary>
    Public Sub StartIn(ByVal ParamArray packNames As String())
        Dim work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(work)
        Directory.SetCurrentDirectory(work)
        For Each name As String In packNames
            Directory.CreateDirectory(Path.Combine(WalFolder, name))
        Next
        ' Setting a My.Forms default instance to Nothing disposes it, so the next access builds a
        ' new form and runs its Load handler again.
        MyProject.Forms.frmWebAL = Nothing
        MyProject.Forms.frmCompanyViewer = Nothing
        MyProject.Forms.frmRegister = Nothing
        MyProject.Forms.frmAboutUs = Nothing
        LorraNix.compname = Nothing
        LorraNix.webaddr = Nothing
    End Sub

    ''' <summary>Runs the step and returns the text of the message box that it shows.</summary>
    Public Function MessageOf(ByVal stepToRun As Action) As String
        Dim text As String = Nothing
        ' The message box blocks this thread in a modal loop, so a forms timer ticking every 100
        ' ms inside that loop finds and closes it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           ' The box is found by its form type name and its text
                                           ' is read from a non-public field by reflection.
                                           text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                           ' Stopping first keeps another tick from firing while
                                           ' the box closes; Exit For matters because closing a
                                           ' form changes OpenForms during the loop.
                                           timer.Stop()
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' If the step shows no box, it returns normally and the result stays Nothing.
        stepToRun()
        timer.Dispose()
        Return text
    End Function
End Module
