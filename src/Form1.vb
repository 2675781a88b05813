''' <summary>
''' Main window of a distribution transformer calculator: it lets the user drag the borderless form,
''' opens the Data form for input, runs a transformer calculation from values stored in My.Settings,
''' and resets those settings. The six mouse handlers on the panel and the menu strip share the drag
''' flag and the cursor offset, so a drag started on either control moves the form. Button3_Click
''' computes its values in a fixed order: map, then tr, iso and ino, then usc and isc, then losses,
''' rtr and ztr, and finally xtr. Each value is written to a Results label before the labels are
''' joined into the report text.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set by MouseDown on either the panel or the menu strip and cleared by MouseUp, so MouseMove
    ''' moves the form only while a button is held down.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Horizontal distance from the form's left edge to the cursor, captured at mouse-down so the
    ''' form keeps the same position under the cursor while it moves.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Calculation results kept between clicks; usc and losses are only assigned when a table entry
    ''' matches, so an unmatched rating leaves the value from an earlier run, or 0 on the first run.
    ''' </summary>
    Private map As Decimal
    Private tr As Decimal
    Private tlp As Decimal
    Private iso As Decimal
    Private ino As Decimal
    Private usc As Decimal
    Private isc As Decimal
    Private losses As Decimal
    Private rtr As Decimal
    Private ztr As Decimal
    Private xtr As Decimal

    Private Sub TableLayoutPanel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDown
        drag = True
        ' Screen coordinates are used instead of e.Location, so the offset is the same whichever
        ' control got the click; with the cursor at X 500 and Left 300, mousex is 200.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        If drag Then
            ' Continuing the example, moving the cursor to X 650 sets Left to 650 − 200 = 450, so
            ' the grab point stays under the cursor.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub TableLayoutPanel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Same logic as the panel handlers, writing the same shared fields, so the menu strip also
    ''' works as a title bar.
    ''' </summary>
    Private Sub MenuStrip1_MouseDown(sender As Object, e As MouseEventArgs) Handles MenuStrip1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MenuStrip1_MouseMove(sender As Object, e As MouseEventArgs) Handles MenuStrip1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MenuStrip1_MouseUp(sender As Object, e As MouseEventArgs) Handles MenuStrip1.MouseUp
        drag = False
    End Sub


    Private Sub XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This form stays disabled after Data opens, until other code sets Enabled back.
        Data.Show()
        Me.Enabled = False
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The form is left disabled while Results is shown.
        Me.Enabled = False
        ' Apparent power from demand and power factor; for example, mdemand 400 and pf 0.8 give
        ' map 500.
        map = My.Settings.mdemand / My.Settings.pf
        Results.Label14.Text = map
        ' map as a percentage of plp; with map 500 and plp 80, tr is 625.
        tr = (map / My.Settings.plp) * 100
        Results.Label15.Text = tr
        ' Shows the same figure that is stored in tlp on the next lines: 500 / 630 × 100 ≈ 79.37
        ' for a 630 rating.
        Results.Label16.Text = (map / My.Settings.standardrating) * 100
        Results.Label17.Text = My.Settings.standardrating
        tlp = (map / My.Settings.standardrating) * 100
        ' A loading equal to plp still counts as not in violation; in the example, 79.37 ≤ 80
        ' gives "Not in Violation".
        If tlp <= My.Settings.plp Then
            Results.Label18.Text = "Transformer Not in Violation"
        Else
            Results.Label18.Text = "Transformer in Violation"
        End If
        ' Divides tr, not map, by √3 × secondary voltage; with tr 625 and svoltage 0.4, iso ≈ 625
        ' / 0.6928 ≈ 902.1. The Double result is converted to Decimal when it is stored.
        iso = tr / (Math.Sqrt(3) * My.Settings.svoltage)
        Results.Label19.Text = iso
        ' Rated current from the standard rating; 630 / (√3 × 0.4) ≈ 909.3.
        ino = My.Settings.standardrating / (Math.Sqrt(3) * My.Settings.svoltage)
        Results.Label20.Text = ino
        ' Each If is checked on its own, with a non-short-circuit And. type True selects this
        ' first table and False the second one. Ratings are distinct within each table, so at most
        ' one entry matches; 100, 160, 200, 800, 1000, 2000 and 2500 appear in both tables with
        ' different values.
        If My.Settings.type And My.Settings.standardrating = 100 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 160 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 200 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 250 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 315 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 400 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 600 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 630 Then
            usc = 6
        End If
        If My.Settings.type And My.Settings.standardrating = 800 Then
            usc = 6.5
        End If
        If My.Settings.type And My.Settings.standardrating = 1000 Then
            usc = 6.5
        End If
        If My.Settings.type And My.Settings.standardrating = 1250 Then
            usc = 6.5
        End If
        If My.Settings.type And My.Settings.standardrating = 1600 Then
            usc = 7
        End If
        If My.Settings.type And My.Settings.standardrating = 2000 Then
            usc = 7
        End If
        If My.Settings.type And My.Settings.standardrating = 2500 Then
            usc = 7
        End If
        If My.Settings.type And My.Settings.standardrating = 3150 Then
            usc = 7
        End If
        If My.Settings.type = False And My.Settings.standardrating = 50 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 63 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 100 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 160 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 200 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 300 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 500 Then
            usc = 4
        End If
        If My.Settings.type = False And My.Settings.standardrating = 800 Then
            usc = 5
        End If
        If My.Settings.type = False And My.Settings.standardrating = 1000 Then
            usc = 5
        End If
        If My.Settings.type = False And My.Settings.standardrating = 1500 Then
            usc = 5
        End If
        If My.Settings.type = False And My.Settings.standardrating = 2000 Then
            usc = 7
        End If
        If My.Settings.type = False And My.Settings.standardrating = 2500 Then
            usc = 7
        End If

        If My.Settings.type = False And My.Settings.standardrating = 3000 Then
            usc = 7.4
        End If

        ' Short-circuit current from ino and usc percent; with 909.3 and usc 6, isc ≈ 909.3 × 100
        ' / 6 ≈ 15155.
        isc = (ino * 100) / usc
        Results.Label21.Text = isc
        Results.Label22.Text = usc
        ' Loss lookup keyed the same way as usc: the first block of entries is for type True and
        ' the later block for type False.
        If My.Settings.type And My.Settings.standardrating = 100 Then
            losses = 2500
        End If
        If My.Settings.type And My.Settings.standardrating = 160 Then
            losses = 3390
        End If
        If My.Settings.type And My.Settings.standardrating = 200 Then
            losses = 3800
        End If
        If My.Settings.type And My.Settings.standardrating = 250 Then
            losses = 4180
        End If
        If My.Settings.type And My.Settings.standardrating = 315 Then
            losses = 5000
        End If
        If My.Settings.type And My.Settings.standardrating = 400 Then
            losses = 6000
        End If
        If My.Settings.type And My.Settings.standardrating = 600 Then
            losses = 7200
        End If
        If My.Settings.type And My.Settings.standardrating = 630 Then
            losses = 8450
        End If
        If My.Settings.type And My.Settings.standardrating = 800 Then
            losses = 10600
        End If
        If My.Settings.type And My.Settings.standardrating = 1000 Then
            losses = 11900
        End If
        If My.Settings.type And My.Settings.standardrating = 1250 Then
            losses = 14100
        End If
        If My.Settings.type And My.Settings.standardrating = 1600 Then
            losses = 17100
        End If
        If My.Settings.type And My.Settings.standardrating = 2000 Then
            losses = 20800
        End If
        If My.Settings.type And My.Settings.standardrating = 2500 Then
            losses = 25000
        End If
        If My.Settings.type And My.Settings.standardrating = 3150 Then
            losses = 30600
        End If

        If My.Settings.type = False And My.Settings.standardrating = 50 Then
            losses = 1612
        End If
        If My.Settings.type = False And My.Settings.standardrating = 63 Then
            losses = 1920
        End If
        If My.Settings.type = False And My.Settings.standardrating = 100 Then
            losses = 2679
        End If
        If My.Settings.type = False And My.Settings.standardrating = 160 Then
            losses = 3582
        End If
        If My.Settings.type = False And My.Settings.standardrating = 200 Then
            losses = 4165
        End If
        If My.Settings.type = False And My.Settings.standardrating = 300 Then
            losses = 5819
        End If
        If My.Settings.type = False And My.Settings.standardrating = 500 Then
            losses = 8850
        End If
        If My.Settings.type = False And My.Settings.standardrating = 800 Then
            losses = 13003
        End If
        If My.Settings.type = False And My.Settings.standardrating = 1000 Then
            losses = 14884
        End If
        If My.Settings.type = False And My.Settings.standardrating = 1500 Then
            losses = 20186
        End If
        If My.Settings.type = False And My.Settings.standardrating = 2000 Then
            losses = 24965
        End If
        If My.Settings.type = False And My.Settings.standardrating = 2500 Then
            losses = 29623
        End If
        If My.Settings.type = False And My.Settings.standardrating = 3000 Then
            losses = 32848
        End If
        Results.Label23.Text = losses
        ' Losses are split over three phases and divided by the rated current squared. The factor
        ' 1000 matches the scale of ztr below.
        rtr = ((((losses * 1000) / 3) / ino) / ino)
        ' With losses 8450 (type True, rating 630) and ino ≈ 909.3, rtr ≈ 8450000 / 3 / 909.3 /
        ' 909.3 ≈ 3.41.
        Results.Label24.Text = rtr
        ' The squared voltage times usc percent over the rating; with svoltage 0.4, usc 6 and
        ' rating 630, ztr ≈ 1000000 × 0.16 × 6 / 63000 ≈ 15.24.
        ztr = (1000000 * My.Settings.svoltage * My.Settings.svoltage * usc) / (100 * My.Settings.standardrating)
        Results.Label25.Text = ztr
        ' rtr stays below ztr for every rating in the tables, as their losses in percent of the rating
        ' are below usc.
        xtr = Math.Sqrt((ztr * ztr) - (rtr * rtr))
        ' Reactance from the impedance triangle; in the example √(15.24² − 3.41²) ≈ 14.85.
        Results.Label26.Text = xtr
        ' Each report line is a caption label followed by its value label. Assigning Text here
        ' replaces any report from an earlier click instead of appending to it.
        Results.RichTextBox1.Text = Results.Label1.Text + Results.Label14.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label2.Text + Results.Label15.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label3.Text + Results.Label16.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label4.Text + Results.Label17.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        ' Caption Label6 pairs with the violation text, and Label5 is used last for xtr, so the
        ' caption numbers do not follow the value numbers.
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label6.Text + Results.Label18.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label7.Text + Results.Label19.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label8.Text + Results.Label20.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label9.Text + Results.Label21.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label10.Text + Results.Label22.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label11.Text + Results.Label23.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label12.Text + Results.Label24.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label13.Text + Results.Label25.Text
        Results.RichTextBox1.AppendText(Environment.NewLine)
        ' The last line gets no trailing newline.
        Results.RichTextBox1.Text = Results.RichTextBox1.Text + Results.Label5.Text + Results.Label26.Text
        ' Results shows the filled labels and report, while this form stays disabled.
        Results.Show()

    End Sub

    Private Sub FullscreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullscreenToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Zeroes every stored input, including type False, and saves the settings so the reset lasts
    ''' across runs. Disabling Button3 keeps the calculation from running on zeroed values, where
    ''' pf, plp and svoltage are divisors.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Settings.pvoltage = 0
        My.Settings.svoltage = 0
        My.Settings.mdemand = 0
        My.Settings.pf = 0
        My.Settings.plp = 0
        My.Settings.type = False
        My.Settings.standardrating = 0
        My.Settings.mlp = 0
        My.Settings.Save()
        Button3.Enabled = False
    End Sub


    Private Sub MinimizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Same reset as Button2, plus clearing the report text on Results, so an old report does not
    ''' remain after the inputs are cleared.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetToolStripMenuItem.Click
        My.Settings.pvoltage = 0
        My.Settings.svoltage = 0
        My.Settings.mdemand = 0
        My.Settings.pf = 0
        My.Settings.plp = 0
        My.Settings.type = False
        My.Settings.standardrating = 0
        My.Settings.mlp = 0
        My.Settings.Save()
        Button3.Enabled = False
        Results.RichTextBox1.Clear()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LicenseToolStripMenuItem.Click
        Dim url As String = "http://www.gnu.org/copyleft/gpl.html"
        ' Process.Start hands the URL to the system's default handler, normally the browser.
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub AboutDistributionTransformerCalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutDistributionTransformerCalculatorToolStripMenuItem.Click
        ' Show opens the about box without blocking, so this form stays usable.
        AboutBox1.Show()


    End Sub

End Class
