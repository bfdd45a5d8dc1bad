' Drives the shown main window as a user does: controls and menu items found by their names.
Public Class Form1Tests
    Implements IDisposable

    ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Function Find(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub Click(name As String)
        Dim found = form.MainMenuStrip.Items.Find(name, True)
        If found.Length > 0 Then
            DirectCast(found(0), ToolStripMenuItem).PerformClick()
        Else
            DirectCast(Find(name), Button).PerformClick()
        End If
    End Sub

    Sub Type(name As String, text As String)
        Find(name).Text = text
    End Sub

    ' The G-code lines that the last steps appended.
    Function LastLines(count As Integer) As String()
        Dim lines = Find("gkodtb").Text.Split({ControlChars.NewLine}, StringSplitOptions.None)
        Return lines.Skip(lines.Length - count).ToArray()
    End Function

    Sub Mouse(onMethod As String, e As EventArgs)
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Find("previewpb"), {e})
    End Sub

    <Fact>
    Sub ShownFormHoldsTheStartingMove()
        Assert.Equal("Glodalica Generator", form.Text)
        Assert.Equal("G0X0Y0Z0", Find("gkodtb").Text)
    End Sub
End Class
