Imports Xunit

''' <summary>
''' Each fact builds its own main window and reads its controls directly, so renaming or removing a
''' checked control breaks these tests.
''' </summary>
Public Class MainWindowTests

    'Lets a test ask the program's own MyApplication for its main form.
    Private Class Starter
        Inherits SELMEDOR.My.MyApplication

        Public Function CreateMainForm() As SELMEDOR.frmUSB
            ' OnCreateMainForm is protected, so only a subclass can call it; it sets MainForm
            ' without Run being called, so no message loop starts.
            Me.OnCreateMainForm()
            ' The cast throws InvalidCastException if the configured startup form is not a frmUSB.
            Return CType(Me.MainForm, SELMEDOR.frmUSB)
        End Function
    End Class

    <Fact>
    Public Sub StartGivesTheMainWindowWithItsSevenPages()
        ' Going through the application's own startup path means the test also fails if the
        ' startup form is changed.
        Dim form As SELMEDOR.frmUSB = New Starter().CreateMainForm()

        Assert.Equal("CNC Design Ltd CNC Coil Winder for ARM Controller V3.2 2016", form.Text)
        ' The titles are compared in order, so reordering or renaming a tab fails the test.
        Assert.Equal(New String() {"Automated Coil Winding", "Standard Script Engine", "Manual Winding Mode", "Settings/Diagnostics", "Keyboard Mapping", "Import Tools", "Firmware Upgrade"},
                     form.TabControl2.TabPages.Cast(Of System.Windows.Forms.TabPage)().Select(Function(page) page.Text).ToArray())

        'Closing the window releases its timers, tooltips and menus.
        form.Dispose()
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub PagesGetTheirImagesTextsAndTooltips()
        Dim form As New SELMEDOR.frmUSB()

        ' A null in any of these means an embedded image did not load.
        For Each image As Object In New Object() {form.PictureBox8.Image, form.PictureBox8.InitialImage,
                form.Button5.Image, form.Button12.Image, form.Button16.Image, form.Button17.Image, form.Button19.Image, form.Button20.Image,
                form.Button21.Image, form.Button24.Image, form.Button25.Image, form.homeit.Image, form.forwardbobbinjog.Image,
                form.reversebobbinjog.Image, form.PictureBox4.Image, form.PictureBox9.Image, form.PictureBox10.Image,
                form.PictureBox11.Image, form.PictureBox14.Image}
            Assert.NotNull(image)
        Next
        ' The texts are split with vbLf alone, not CR+LF.
        Assert.Equal("Click Activate Manual Winding Mode to wind the coil manually." & vbLf & "Click De-Activate Manual Winding Mode when you have finished.", form.Label105.Text)
        Assert.Equal("Wire Size" & vbLf & vbLf & "This is the thickness of your wire" & vbLf & "or the pitch you wish the feeder" & vbLf & "arm to move each wind.",
                     form.ToolTip1.GetToolTip(form.ADwiresize2))
    End Sub

    <Fact>
    Public Sub ScriptWindowMenuCutsAndPastesTheSelection()
        Dim form As New SELMEDOR.frmUSB()
        form.ScriptWindow.Text = "SPEED 300 WINDS 100"
        ' Selecting the first 10 characters takes "SPEED 300 " with its trailing space, which is
        ' why "WINDS 100" is left after the cut.
        form.ScriptWindow.Select(0, 10)

        ' The later paste shows that this item also puts the removed text on the clipboard.
        form.ToolStripMenuItem1.PerformClick()
        Assert.Equal("WINDS 100", form.ScriptWindow.Text)

        ' A zero-length selection at 6 sits after "WINDS ", so the paste inserts "SPEED 300 "
        ' there, giving "WINDS SPEED 300 100".
        form.ScriptWindow.Select(6, 0)
        form.ToolStripMenuItem3.PerformClick()
        'Mono's RichTextBox ends the rich text it pastes with a line break.
        Assert.Equal("WINDS SPEED 300 100", form.ScriptWindow.Text.TrimEnd())
    End Sub
End Class
