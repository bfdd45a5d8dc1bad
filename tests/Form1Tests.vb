' Drives the shown main window as a user does: controls and menu items found by their names.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets a fresh window and starts from
    ''' its initial G-code text.
    ''' </summary>
    ReadOnly form As New Form1()
    ''' <summary>
    ''' Stays Nothing until Answer first needs a folder; Dispose deletes it only in that case.
    ''' </summary>
    Dim folder As String

    ' As on a machine whose locale writes a decimal comma.
    Public Sub New()
        ' Set before Show, so the window's handlers run under this culture. The asserts still
        ' expect a dot in numbers such as "Z1.2" and "24.44".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
        ' Showing the window matters: a control's Visible reads False while its parent is hidden,
        ' so the panel checks later would fail.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' Deletes recursively, so the written "out.ngc" goes with the folder.
        If folder IsNot Nothing Then IO.Directory.Delete(folder, True)
    End Sub

    Function Find(name As String) As Control
        ' Searches nested containers too and takes the first match. An unknown name throws
        ' IndexOutOfRangeException.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' A button, menu item or dialog, by the name the designer gives it.
    Function Member(name As String) As Object
        ' Menu items and dialogs are components, not controls, so Find cannot reach them. The
        ' designer exposes them as non-public properties. The result is Object, so callers bind
        ' late.
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)
    End Function

    Sub Click(name As String)
        Member(name).PerformClick()
    End Sub

    Sub Type(name As String, text As String)
        Find(name).Text = text
    End Sub

    ' The G-code lines that the last steps appended.
    Function LastLines(count As Integer) As String()
        ' StringSplitOptions.None keeps empty lines, so a trailing blank still counts. For lines
        ' a, b, c and count 2, one line is skipped, which leaves b and c.
        Dim lines = Find("gkodtb").Text.Split({ControlChars.NewLine}, StringSplitOptions.None)
        Return lines.Skip(lines.Length - count).ToArray()
    End Function

    ' Points the named file dialog at a file in a new folder, and clicks the dialog's button with
    ' this text once it shows: under Mono the dialog is a form of its own. The folder holds no
    ' images, since Mono's dialog can deadlock when it closes while it makes their thumbnails.
    Function Answer(dialogName As String, buttonText As String) As String
        folder = If(folder, IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName)
        Member(dialogName).FileName = IO.Path.Combine(folder, "out.ngc")
        ' A WinForms Timer ticks on the UI thread. It keeps ticking while the modal dialog runs
        ' its own message loop.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form)
                                   ' Until the dialog has opened, only the main window is listed,
                                   ' so the tick returns and retries 100 ms later.
                                   If dialog Is Nothing Then Return
                                   ' Disposed before the click so the timer never fires into a
                                   ' closed dialog again.
                                   timer.Dispose()
                                   dialog.Controls.OfType(Of Button).First(Function(b) b.Text = buttonText).PerformClick()
                               End Sub
        timer.Start()
        ' Must be called before the click that opens the dialog, since ShowDialog blocks until the
        ' timer answers it.
        Return Member(dialogName).FileName
    End Function

    Sub Mouse(onMethod As String, e As EventArgs)
        ' Calls the protected OnX method on the preview box, which raises its event as a real
        ' pointer would.
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Find("previewpb"), {e})
    End Sub

    <Fact>
    Sub ShownFormHoldsTheStartingMove()
        Assert.Equal("Glodalica Generator", form.Text)
        Assert.Equal("G0X0Y0Z0", Find("gkodtb").Text)
    End Sub

    <Fact>
    Sub AddShapeLiftsStopsAndStartsAFreshShape()
        Type("shapenametb", "Star")
        Type("lineidtb", "3")
        Click("addpointbtn")
        Click("addshapebtn")
        Assert.Equal({"G1Z1.2", "M5", "(SHAPE: Star)", "F50S1000"}, LastLines(4))
        Assert.Equal("1", Find("lineidtb").Text)
        Click("addpointbtn")
        ' After a new shape, the first point is a rapid G0 move again, not a cut.
        Assert.Equal("G0X0Y0", LastLines(4)(0))
    End Sub

    <Fact>
    Sub AddLineHeadsTheLineAndCountsUp()
        Click("addlinebtn")
        Assert.Equal({"G1Z1.2", "(LINE: 1)"}, LastLines(2))
        Assert.Equal("2", Find("lineidtb").Text)
        Type("lineidtb", "a")
        ' A non-numeric line number fails in conversion, not with a message.
        Assert.Throws(Of InvalidCastException)(Sub() Click("addlinebtn"))
    End Sub

    <Fact>
    Sub PreviewClickTakesThePointerPositionOnlyWhenArmed()
        ' MouseEventArgs takes button, clicks, x, y and delta. The pointer sits at 266, 352.
        Mouse("OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 266, 352, 0))
        Assert.Equal("65 94", Find("pointerposlabel").Text)
        Mouse("OnClick", EventArgs.Empty)
        Assert.Equal("0", Find("xpostb").Text)
        Click("pointpositionbtn")
        Mouse("OnClick", EventArgs.Empty)
        Assert.Equal({"65", "94"}, {Find("xpostb").Text, Find("ypostb").Text})
        ' Taking one position disarms the preview, so this move and click leave X at 65.
        Mouse("OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 100, 100, 0))
        Mouse("OnClick", EventArgs.Empty)
        Assert.Equal("65", Find("xpostb").Text)
        Click("ManualPositionToolStripMenuItem")
        Mouse("OnClick", EventArgs.Empty)
        Assert.Equal({"24.44", "26.7"}, {Find("xpostb").Text, Find("ypostb").Text})
    End Sub

    <Fact>
    Sub EngravingPointsPlungeThenCut()
        Type("xpostb", "10")
        Type("ypostb", "20")
        Click("addpointbtn")
        ' The first engraving point moves rapidly, lifts, starts the spindle and plunges. The next
        ' line shows that later points cut with G1 and keep Y at 20.
        Assert.Equal({"G0X10Y20", "Z1.2", "M4", "G1Z-0.15"}, LastLines(4))
        Type("xpostb", "30")
        Click("AddPointToolStripMenuItem")
        Assert.Equal("G1X30Y20", LastLines(1)(0))
        Type("xpostb", "x")
        Assert.Throws(Of InvalidCastException)(Sub() Click("addpointbtn"))
    End Sub

    <Fact>
    Sub DrillingStartsTheSpindleForTheFirstHoleOnly()
        Click("drillingtabbtn")
        Type("xpostb", "10")
        Click("addpointbtn")
        Type("xpostb", "30")
        Click("addpointbtn")
        ' Only the first hole adds the lift, feed and spindle preamble. Every hole rapids, plunges
        ' and lifts, and Y stays 0.
        Assert.Equal({"G0X0Y0Z0", "G0Z1.2", "F50S1000", "M4", "G0X10Y0", "G1Z-0.15", "G0Z1.2",
                      "G0Z1.2", "G0X30Y0", "G1Z-0.15", "G0Z1.2"}, LastLines(11))
    End Sub

    <Fact>
    Sub TabsSwitchModeColoursShapePanelAndRestartThePoints()
        Dim engraving = Find("engravingtabbtn"), drilling = Find("drillingtabbtn")
        Click("addpointbtn")
        Click("engravingtabbtn")
        ' Clicking the tab already active keeps the count, so this second point still cuts.
        Click("addpointbtn")
        Assert.Equal("G1X0Y0", LastLines(1)(0))
        Click("drillingtabbtn")
        Assert.False(Find("shapelinesettingspanel").Visible)
        ' The active tab takes the window's colour and the other turns white.
        Assert.Equal({form.BackColor, Drawing.Color.White}, {drilling.BackColor, engraving.BackColor})
        Click("addpointbtn")
        Assert.Equal("F50S1000", LastLines(5)(0))
        Click("engravingtabbtn")
        Assert.True(Find("shapelinesettingspanel").Visible)
        Assert.Equal({form.BackColor, Drawing.Color.White}, {engraving.BackColor, drilling.BackColor})
        Click("addpointbtn")
        ' Returning from drilling restarts the points, so the plunge sequence comes back.
        Assert.Equal({"G0X0Y0", "Z1.2", "M4", "G1Z-0.15"}, LastLines(4))
    End Sub

    <Fact>
    Sub FinishLiftsStopsAndGoesHome()
        Click("finishbtn")
        Assert.Equal({"Z1.2", "M5", "G0X0Y0", "(END)"}, LastLines(4))
    End Sub

    <Fact>
    Sub SaveWritesTheGCodeToTheChosenFile()
        Click("finishbtn")
        Dim path = Answer("SaveFileDialog1", "Save")
        Click("SaveToolStripMenuItem")
        ' The file holds exactly the box's text, newlines included.
        Assert.Equal(Find("gkodtb").Text, IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Sub OpenLoadsTheChosenFileUnlessCancelled()
        Dim gcode = "G0X0Y0Z0" + ControlChars.NewLine + "(END)"
        IO.File.WriteAllText(Answer("OpenFileDialog1", "Cancel"), gcode)
        Click("OpenToolStripMenuItem")
        ' Cancel leaves the text as it was, even though the file exists.
        Assert.Equal("G0X0Y0Z0", Find("gkodtb").Text)
        Answer("OpenFileDialog1", "Open")
        Click("OpenToolStripMenuItem")
        Assert.Equal(gcode, Find("gkodtb").Text)
    End Sub

    <Fact>
    Sub ExitClosesTheWindow()
        Click("ExitToolStripMenuItem")
        Assert.True(form.IsDisposed)
    End Sub
End Class
