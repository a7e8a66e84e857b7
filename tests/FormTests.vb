Imports System.IO
Imports System.Reflection
Imports WindowsApplication3

Public Class FormTests

    ' Raises a control's event the way a user's click or mouse down does.
    Private Shared Sub Raise(target As Control, onEvent As String, e As EventArgs)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Shared Sub ClickTheSurfaceThenExit(form As Form1)
        Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 200, 0))
        Raise(form.knopExit_b, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithItsImagesAndEndsWhenItCloses()
        Dim app = Global.WindowsApplication3.My.Application
        Dim mainForm As Form1 = Nothing
        Dim images As Image() = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   mainForm = TryCast(app.ApplicationContext.MainForm, Form1)
                                   images = {mainForm.knopExit_b.Image, mainForm.knopSend_b.Image, mainForm.knopStop_b.Image}
                                   ClickTheSurfaceThenExit(mainForm)
                                   ' Ends the run, if the form stayed open, so that the assertions below fail rather than hang.
                                   If Not mainForm.IsDisposed Then app.ApplicationContext.ExitThread()
                               End Sub
        timer.Start()
        app.Run(New String() {})
        Assert.NotNull(mainForm)
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Assert.True(mainForm.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitClosesOnlyAfterTheSurfaceWasClicked()
        Using form As New Form1()
            form.Show()
            Raise(form.knopExit_b, "OnClick", EventArgs.Empty)
            Assert.False(form.IsDisposed)
            ClickTheSurfaceThenExit(form)
            Assert.Equal({New Point(384, 9), New Point(266, 9), New Point(302, 9)},
                         {form.knopExit_b.Location, form.knopSend_b.Location, form.knopStop_b.Location})
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    ' Puts a program of the given name first on PATH that leaves a mark a second after it starts,
    ' then clicks the box: the mark must be there as soon as the click returns.
    Private Shared Sub AssertClickWaitsFor(program As String, box As Func(Of Form1, PictureBox))
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim mark = Path.Combine(folder, "mark")
        Dim script = Path.Combine(folder, program)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "sleep 1" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Using form As New Form1()
            Raise(box(form), "OnClick", EventArgs.Empty)
        End Using
        Assert.True(File.Exists(mark))
    End Sub

    <Fact>
    Public Sub SendRunsNotepadAndWaitsForIt()
        AssertClickWaitsFor("notepad", Function(form) form.knopSend_b)
    End Sub

    <Fact>
    Public Sub StopRunsCmdAndWaitsForIt()
        AssertClickWaitsFor("cmd", Function(form) form.knopStop_b)
    End Sub

End Class
