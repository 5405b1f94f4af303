'Drives the real windows as the program builds them. A timer started before a click runs inside
'the modal loop of MsgBox or the file dialog and answers it. Linux keeps no hidden flag, so what
'Hide and Show can be seen to do here is their message and a read-only file turned writable.
Public Class JusthideshowTests
    Implements IDisposable

    Private ReadOnly Main As New JusthideshowMain()
    ''' <summary>
    ''' GetTempFileName creates a real empty file, so each test instance starts with a file that
    ''' Browse, Hide and Show can act on.
    ''' </summary>
    Private ReadOnly FileName As String = IO.Path.GetTempFileName()

    Public Sub New()
        Main.Show()
        ' Marking the file read-only gives the tests something to observe: after Hide or Show it
        ' turns writable, and with an empty box it stays read-only.
        IO.File.SetAttributes(FileName, IO.FileAttributes.ReadOnly)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because disposing a form removes it from OpenForms
        ' and would change the collection during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' The read-only flag is cleared first so the delete is not refused on a read-only file.
        IO.File.SetAttributes(FileName, IO.FileAttributes.Normal)
        IO.File.Delete(FileName)
    End Sub

    'Runs act while a timer waits for an open window that fits, hands it to answer and returns it.
    Private Shared Function WhileOpen(fits As Func(Of Form, Boolean), answer As Action(Of Form), act As Action) As Form
        Dim found As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Each 100 ms tick tests every open form, and the first one
                                   ' that fits wins.
                                   found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(fits)
                                   If found IsNot Nothing Then
                                       ' The timer stops before answer runs, so a tick during
                                       ' answer's own work cannot hand the same window over twice.
                                       timer.Stop()
                                       answer(found)
                                   End If
                               End Sub
        timer.Start()
        ' act blocks in the modal loop of the box or dialog, and that loop still pumps the timer's
        ' ticks; if no window ever fits, found stays Nothing.
        act()
        timer.Dispose()
        Return found
    End Function

    Private Function Click(button As String, Optional answer As Action(Of Form) = Nothing) As Form
        ' Any modal form is the target; with no answer it is simply closed, so Click returns once
        ' the box is dismissed.
        Return WhileOpen(Function(f) f.Modal, If(answer, Sub(f) f.Close()),
                         Sub() CType(Main.Controls(button), Button).PerformClick())
    End Function

    'Mono's message box keeps its prompt in a private field.
    Private Shared Function Message(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    Private Function IsReadOnly() As Boolean
        ' Masks out only the ReadOnly bit, so ReadOnly together with Archive still counts as
        ' read-only.
        Return (IO.File.GetAttributes(FileName) And IO.FileAttributes.ReadOnly) <> 0
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowAndExitEndsTheProgram()
        ' The new main window is told apart from the fixture's own Main; clicking its Exit button
        ' ends the loop so that Invoke returns.
        Dim started = WhileOpen(Function(f) TypeOf f Is JusthideshowMain AndAlso f IsNot Main,
                                Sub(f) CType(f.Controls("ExitButton"), Button).PerformClick(),
                                Sub() GetType(JusthideshowMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        Assert.Equal("Justhideshow", started.Text)
        Assert.True(started.IsDisposed)
    End Sub

    <Fact>
    Public Sub BrowseOkPutsThePathInTheBoxAndCancelKeepsTheOldOne()
        Dim dialog = Click("BrowseButton", Sub(f)
                                               Dim nameLabel = f.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                               ' The file name box is the combo box whose Top
                                               ' matches its label.
                                               f.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = nameLabel.Top).Text = FileName
                                               f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                           End Sub)
        Assert.Equal("Choose a file", dialog.Text)
        Assert.Equal(FileName, Main.Controls("TextBox1").Text)

        Main.Controls("TextBox1").Text = "old"
        ' With Cancel, the earlier text must stay in the box.
        Click("BrowseButton", Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
        Assert.Equal("old", Main.Controls("TextBox1").Text)
    End Sub

    <Theory>
    <InlineData("HideButton", "Hidding file completed")>
    <InlineData("ShowButton", "Showing file completed")>
    Public Sub HideAndShowReplaceTheAttributesOfTheFileInTheBox(button As String, expected As String)
        Main.Controls("TextBox1").Text = FileName
        Assert.Equal(expected, Message(Click(button)))
        ' Hide and Show both clear the read-only flag here.
        Assert.False(IsReadOnly())

        Main.Controls("TextBox1").Text = FileName & ".missing"
        ' For a path that doesn't exist, the message only has to contain that path.
        Assert.Contains(FileName & ".missing", Message(Click(button)))
    End Sub

    <Theory>
    <InlineData("HideButton")>
    <InlineData("ShowButton")>
    Public Sub HideAndShowWithAnEmptyBoxSayNoFileSelected(button As String)
        Assert.Equal("No file selected", Message(Click(button)))
        ' With an empty box no file is touched, so the flag remains.
        Assert.True(IsReadOnly())
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutWindowWithNameAndVersion()
        CType(Main.Controls("AboutButton"), Button).PerformClick()
        ' PerformClick returns while About stays open, so the form can be looked up by name in
        ' OpenForms.
        Dim about = Application.OpenForms("Justhideshow_About")
        Assert.True(about.Visible)
        Assert.Equal("Justhideshow", about.Controls("NameLabel").Text)
        ' The label's version comes from the assembly version, the same value
        ' My.Application.Info.Version reports.
        Assert.Equal("Version " & GetType(JusthideshowMain).Assembly.GetName().Version.ToString(), about.Controls("VersionLabel").Text)
    End Sub

    <Fact>
    Public Sub HowToUseOpensTheHowToUseWindowWithItsSteps()
        CType(Main.Controls("HowToUse"), Button).PerformClick()
        Dim steps = Application.OpenForms("Justhideshow_HowToUse").Controls("StepsLabel").Text
        Assert.Contains("Browse", steps)
        Assert.Contains("Hide", steps)
        Assert.Contains("No file selected", steps)
    End Sub
End Class
