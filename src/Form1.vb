''' <summary>
''' Builds a CNC G-code program as text in gkodtb, one appended line per action, and sketches the
''' toolpath on previewpb. Points come from typed coordinates or from a preview click that the
''' point-position button arms. modRada sends each point either to engraving or to drilling. In
''' engraving, the first point rapids to XY, starts the spindle and plunges, and later points
''' feed-cut a drawn segment from prex/prey. The shape, line and mode buttons reset pointRedniBroj
''' so that the next point opens a new path. The whole program is saved or loaded as plain text.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Last pointer position in millimetres, set by MouseMove and copied into the position boxes by
    ''' an armed preview click.
    ''' </summary>
    Dim mouseXmm As Single
    Dim mouseYmm As Single
    ''' <summary>
    ''' Value 1 means the next point starts a new path, and any larger value means it continues the
    ''' current one.
    ''' </summary>
    Dim pointRedniBroj As Long
    ''' <summary>
    ''' One-shot flag: set by pointpositionbtn and cleared by the first preview click that follows.
    ''' </summary>
    Dim isOmogucenoNaKlik As Boolean
    ''' <summary>
    ''' Previous engraved point in preview pixels, which is the start of the next drawn segment.
    ''' </summary>
    Dim prex As Short
    Dim prey As Short
    Dim modRada As String
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        gkodtb.Text = "G0X0Y0Z0"
        isOmogucenoNaKlik = False
        modRada = "engraving"
        pointRedniBroj = 1
        ' G-code takes a decimal point, whatever the machine's locale writes.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub
    Private Sub addshapebtn_Click(sender As Object, e As EventArgs) Handles addshapebtn.Click
        ' Retracting and stopping the spindle before the header means each shape starts with the
        ' tool raised and stopped.
        DopisiKomandu("G1Z" + safeheighttb.Text)
        DopisiKomandu("M5")
        DopisiNaslov("SHAPE", shapenametb.Text)
        lineidtb.Text = "1"
        pointRedniBroj = 1
        DopisiKomandu("F" + feedratetb.Text + "S" & spindspeednud.Value)
    End Sub
    Private Sub addlinebtn_Click(sender As Object, e As EventArgs) Handles addlinebtn.Click
        DopisiKomandu("G1Z" + safeheighttb.Text)
        DopisiNaslov("LINE", lineidtb.Text)
        ' Incremented after the header, so successive lines are numbered 1, 2, 3 within a shape.
        lineidtb.Text = CStr(CInt(lineidtb.Text) + 1)
        pointRedniBroj = 1
    End Sub
    Private Sub previewpb_Click(sender As Object, e As EventArgs) Handles previewpb.Click
        If isOmogucenoNaKlik = True Then
            xpostb.Text = mouseXmm
            ypostb.Text = mouseYmm
            isOmogucenoNaKlik = False
        End If
    End Sub
    Private Sub pointpositionbtn_Click(sender As Object, e As EventArgs) Handles pointpositionbtn.Click
        isOmogucenoNaKlik = True
    End Sub
    Private Sub addpointbtn_Click(sender As Object, e As EventArgs) Handles addpointbtn.Click
        ' Maps millimetres onto the 130 x 188 mm work area at the box's current size, e.g. X=65 on
        ' a 532-pixel-wide box gives 65*532/130 = 266.
        Dim posx As Short = (CDbl(xpostb.Text) * previewpb.Size.Width) / 130
        Dim posy As Short = (CDbl(ypostb.Text) * previewpb.Size.Height) / 188
        ' The drawing is made directly on the control and is not kept in an image.
        Dim gr As System.Drawing.Graphics = previewpb.CreateGraphics()
        Dim peroGravure As New Pen(Brushes.Black, 1)
        If modRada = "engraving" Then
            If pointRedniBroj = 1 Then
                ' The depth is written with a leading minus, so the box holds a positive depth and
                ' the plunge goes below Z0.
                DopisiKomandu("G0X" + xpostb.Text + "Y" + ypostb.Text)
                DopisiKomandu("Z" + safeheighttb.Text)
                DopisiKomandu("M4")
                DopisiKomandu("G1Z-" + drildepthtb.Text)
                pointRedniBroj += 1
                prex = posx
                prey = posy
            Else
                ' Later points cut at the current depth, and their preview segment joins the
                ' previous point.
                DopisiKomandu("G1X" + xpostb.Text + "Y" + ypostb.Text)
                gr.DrawLine(peroGravure, prex, prey, posx, posy)
                prex = posx
                prey = posy
            End If
        ElseIf modRada = "drilling" Then
            ' Each hole is cut as retract, rapid over, plunge, retract, so the tool is raised
            ' between holes.
            DopisiKomandu("G0Z" + safeheighttb.Text)
            ' Feed, speed and spindle start are emitted only once, until a shape or a change of
            ' mode resets the counter.
            If pointRedniBroj = 1 Then
                DopisiKomandu("F" + feedratetb.Text + "S" & spindspeednud.Value)
                DopisiKomandu("M4")
                pointRedniBroj += 1
            End If
            DopisiKomandu("G0X" + xpostb.Text + "Y" + ypostb.Text)
            DopisiKomandu("G1Z-" + drildepthtb.Text)
            DopisiKomandu("G0Z" + safeheighttb.Text)
            ' A 10-pixel circle centred on the hole.
            gr.DrawEllipse(peroGravure, posx - 5, posy - 5, 10, 10)
        End If
        peroGravure.Dispose()
        gr.Dispose()
    End Sub
    Private Sub previewpb_MouseMove(sender As Object, e As MouseEventArgs) Handles previewpb.MouseMove
        ' Inverse of the addpointbtn scaling, but against a fixed 532 x 704 pixels, e.g. e.X=266
        ' gives 65.00 mm.
        mouseXmm = Math.Round((130 * e.X) / 532, 2)
        mouseYmm = Math.Round((188 * e.Y) / 704, 2)
        pointerposlabel.Text = mouseXmm & " " & mouseYmm
    End Sub
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, gkodtb.Text, False)
        End If
    End Sub
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            gkodtb.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(Text + " " + My.Application.Info.Version.ToString())
    End Sub
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        ' Restarting discards the current program text and all form state.
        Application.Restart()
    End Sub
    Sub Dopisi(unos As String)
        gkodtb.Text += ControlChars.NewLine + unos
    End Sub
    Private Sub ManualPositionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManualPositionToolStripMenuItem.Click
        pointpositionbtn_Click(sender, e)
    End Sub
    Private Sub AddPointToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddPointToolStripMenuItem.Click
        addpointbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Ends the program by raising the tool, stopping the spindle, returning to the origin and
    ''' appending an END marker.
    ''' </summary>
    Private Sub finishbtn_Click(sender As Object, e As EventArgs) Handles finishbtn.Click
        DopisiKomandu("Z" + safeheighttb.Text)
        DopisiKomandu("M5")
        DopisiKomandu("G0X0Y0")
        Dopisi("(END)")
    End Sub
    Private Sub engravingtabbtn_Click(sender As Object, e As EventArgs) Handles engravingtabbtn.Click
        ' The counter is reset only on a real mode change, so clicking the active tab leaves an
        ' open path intact.
        If modRada <> "engraving" Then pointRedniBroj = 1
        modRada = "engraving"
        engravingtabbtn.BackColor = BackColor
        drillingtabbtn.BackColor = Color.White
        shapelinesettingspanel.Visible = True
    End Sub
    Private Sub drillingtabbtn_Click(sender As Object, e As EventArgs) Handles drillingtabbtn.Click
        If modRada <> "drilling" Then pointRedniBroj = 1
        modRada = "drilling"
        engravingtabbtn.BackColor = Color.White
        drillingtabbtn.BackColor = BackColor
        shapelinesettingspanel.Visible = False
    End Sub
    Sub DopisiKomandu(komanda As String)
        gkodtb.Text += ControlChars.NewLine + komanda
    End Sub
    ''' <summary>
    ''' Headers go out as parenthesised G-code comments, e.g. ("LINE", "3") appends "(LINE: 3)".
    ''' </summary>
    Sub DopisiNaslov(klasa As String, vrednost As String)
        gkodtb.Text += ControlChars.NewLine + "(" + klasa + ": " + vrednost + ")"
    End Sub
End Class
