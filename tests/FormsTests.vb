''' <summary>
''' Drives the program's forms through their default instances (My.Forms), as a user does.
''' Default instances belong to the thread, so each test starts from fresh forms; My.Settings is
''' shared, so every test sets what it reads.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    ''' <summary>Closes every open form. A disabled form ignores Close, so each is enabled first.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because closing a form removes it from
        ' Application.OpenForms, and the loop would otherwise change the collection it is
        ' enumerating.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            open.Enabled = True
            open.Close()
        Next
    End Sub

    ''' <summary>Enters data through the Data form and saves it, as a user does.</summary>
    Private Shared Sub EnterData(mdemand As Decimal, pf As Decimal, plp As Decimal, svoltage As Decimal, type As Boolean, rating As Integer)
        ' Form1 must be shown before its Button1 is clicked; that click opens the Data default
        ' instance, which the lines below fill through its own controls.
        My.Forms.Form1.Show()
        My.Forms.Form1.Button1.PerformClick()
        With My.Forms.Data
            ' The primary voltage is fixed at 20 for every test, and
            ' SavingDataStoresSettingsAndEnablesSeeResults checks that 20 is what gets saved.
            .NumericUpDown1.Value = 20
            .NumericUpDown2.Value = svoltage
            .NumericUpDown3.Value = mdemand
            .NumericUpDown4.Value = pf
            .NumericUpDown5.Value = plp
            ' The type is set before the rating because changing Checked runs
            ' CheckBox1_CheckedChanged, which clears and refills ComboBox1 and so drops any rating
            ' chosen earlier.
            .CheckBox1.Checked = type
            .ComboBox1.SelectedItem = rating
            ' Button1_Click saves to My.Settings, turns on Form1.Button3 and closes Data, whose
            ' FormClosed handler enables Form1 again.
            .Button1.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub StartMakesForm1TheBorderlessMainWindow()
        ' OnCreateMainForm and MainForm are protected members of the base class, so reflection
        ' reads the main form the startup would create without starting a message loop.
        Dim app As New My.MyApplication()
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim main As Form1 = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app)
        ' The main window must be the default instance, so later My.Forms.Form1 calls reach this
        ' same window.
        Assert.Same(My.Forms.Form1, main)
        main.Show()
        Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
        Assert.Equal({"X", "_", "File", "View", "About"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.True(main.Button1.Enabled)
        ' See Results stays off until Data has saved valid settings.
        Assert.False(main.Button3.Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub ResetDataAndFileResetZeroAndSaveTheSettings()
        ' Both reset paths run through the same checks; they differ only in whether the Results
        ' report is cleared, as the last assert shows.
        For Each fileReset In {False, True}
            EnterData(400, 0.8D, 80, 0.4D, True, 630)
            ' No Data control writes mlp, so it is set directly to prove that the reset zeroes it
            ' too.
            My.Settings.mlp = 1
            My.Forms.Results.RichTextBox1.Text = "report"
            If fileReset Then My.Forms.Form1.ResetToolStripMenuItem.PerformClick() Else My.Forms.Form1.Button2.PerformClick()
            ' Reload reads the stored values back, so the asserts test what was saved, not only
            ' the values held in memory.
            My.Settings.Reload()
            Assert.Equal({0D, 0D, 0D, 0D, 0D}, {My.Settings.pvoltage, My.Settings.svoltage, My.Settings.mdemand, My.Settings.pf, My.Settings.plp})
            Assert.False(My.Settings.type)
            Assert.Equal(0, My.Settings.standardrating)
            Assert.Equal(0, My.Settings.mlp)
            Assert.False(My.Forms.Form1.Button3.Enabled)
            Assert.Equal(If(fileReset, "", "report"), My.Forms.Results.RichTextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub ExitAndXCloseTheMainWindow()
        ' After the first pass closes and disposes the window, My.Forms.Form1 creates a new
        ' default instance, so each menu item acts on a fresh window.
        For Each item As Func(Of Form1, ToolStripMenuItem) In {Function(f As Form1) f.ExitToolStripMenuItem1, Function(f As Form1) f.XToolStripMenuItem}
            Dim main = My.Forms.Form1
            main.Show()
            item(main).PerformClick()
            Assert.True(main.IsDisposed)
        Next
    End Sub

    ''' <summary>The window is not shown: with no window manager, X keeps a shown one Normal.</summary>
    <Fact>
    Public Sub MinimizeAndFullscreenChangeTheWindowState()
        Dim main = My.Forms.Form1
        ' Each click is checked against the state the previous one left, covering Minimized to
        ' Maximized and back.
        main.ToolStripMenuItem1.PerformClick()
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
        main.FullscreenToolStripMenuItem.PerformClick()
        Assert.Equal(FormWindowState.Maximized, main.WindowState)
        main.MinimizeToolStripMenuItem.PerformClick()
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
    End Sub

    <Fact>
    Public Sub DraggingTheMenuOrThePanelMovesTheWindow()
        Dim main = My.Forms.Form1
        main.Show()
        ' A fixed start point makes the expected end point known.
        main.Location = New Drawing.Point(50, 50)
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Start is read again on each pass, so the panel drag begins where the menu drag ended.
        For Each handle As Control In {main.MenuStrip1, main.TableLayoutPanel1}
            Dim start = main.Location
            Dim press = New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            ' The same event arguments at (5, 5) go to both press and move, so only the cursor's
            ' shift changes. It moves 30 right and 40 down, from start plus (100, 10) to start
            ' plus (130, 50), and the window must end at start plus (30, 40).
            Cursor.Position = New Drawing.Point(start.X + 100, start.Y + 10)
            ' OnMouseDown, OnMouseMove and OnMouseUp are protected, so reflection raises them on
            ' the handle the way a real drag would.
            GetType(Control).GetMethod("OnMouseDown", hidden).Invoke(handle, {press})
            Cursor.Position = New Drawing.Point(start.X + 130, start.Y + 50)
            GetType(Control).GetMethod("OnMouseMove", hidden).Invoke(handle, {press})
            GetType(Control).GetMethod("OnMouseUp", hidden).Invoke(handle, {press})
            Assert.Equal(New Drawing.Point(start.X + 30, start.Y + 40), main.Location)
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndOkCloses()
        My.Forms.Form1.Show()
        My.Forms.Form1.AboutDistributionTransformerCalculatorToolStripMenuItem.PerformClick()
        Dim about = My.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Equal("Distribution Transformer Calculator", about.Label1.Text)
        ' Both labels come from assembly attributes, so this checks the product name and version
        ' the project sets.
        Assert.Equal("Version 1.0.0.0", about.Label2.Text)
        about.Button1.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub SavingDataStoresSettingsAndEnablesSeeResults()
        EnterData(400, 0.8D, 80, 0.4D, True, 630)
        My.Settings.Reload()
        Assert.Equal(400D, My.Settings.mdemand)
        Assert.Equal(0.8D, My.Settings.pf)
        Assert.Equal(80D, My.Settings.plp)
        Assert.Equal(0.4D, My.Settings.svoltage)
        Assert.Equal(20D, My.Settings.pvoltage)
        Assert.True(My.Settings.type)
        Assert.Equal(630, My.Settings.standardrating)
        ' Form1 is enabled again because closing Data runs Data_FormClosed.
        Assert.True(My.Forms.Form1.Enabled)
        Assert.True(My.Forms.Form1.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub DataOffersOnlyTheChosenTypesRatingsAndShowsSavedValues()
        EnterData(400, 0.8D, 80, 0.4D, False, 500)
        My.Forms.Form1.Button1.PerformClick()
        Assert.Equal(400D, My.Forms.Data.NumericUpDown3.Value)
        Assert.Equal(500, My.Forms.Data.ComboBox1.SelectedItem)
        Assert.False(My.Forms.Data.ComboBox1.Items.Contains(630))
        My.Forms.Data.CheckBox1.Checked = True
        Assert.True(My.Forms.Data.ComboBox1.Items.Contains(630))
        Assert.False(My.Forms.Data.ComboBox1.Items.Contains(500))
    End Sub

    <Fact>
    Public Sub SavingWithZeroPowerFactorIsRefusedAndClosingChangesNothing()
        EnterData(400, 0.8D, 80, 0.4D, True, 630)
        ' Button2 zeroes and saves every setting. Setting pf to 0.8 in memory afterwards lets Data
        ' load a nonzero value, which the test then replaces with zero.
        My.Forms.Form1.Button2.PerformClick()
        My.Settings.pf = 0.8D
        My.Forms.Form1.Button1.PerformClick()
        My.Forms.Data.NumericUpDown4.Value = 0
        Dim shown As String = Nothing
        ' MessageBox.Show blocks until it is closed. A Windows Forms timer still ticks inside that
        ' modal loop, so it records the caption of any modal window and closes it.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If box.Modal Then
                                            shown = box.Text
                                            box.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        My.Forms.Data.Button1.PerformClick()
        ' The timer is stopped so it cannot close modal windows later in the test.
        closer.Stop()
        ' The caption is the Data form's Me.Text, which Button1_Click passes to MessageBox.Show.
        Assert.Equal("Transformer Data", shown)
        Assert.True(My.Forms.Data.Visible)
        ' The refused save must leave the stored power factor untouched, and closing without
        ' saving must leave See Results disabled.
        Assert.Equal(0.8D, My.Settings.pf)
        My.Forms.Data.Close()
        Assert.True(My.Forms.Form1.Enabled)
        Assert.False(My.Forms.Form1.Button3.Enabled)
        Assert.Equal(0.8D, My.Settings.pf)
    End Sub

    <Fact>
    Public Sub SeeResultsShowsFiguresAndReportAndClosingEnablesTheMainWindow()
        EnterData(400, 0.8D, 80, 0.4D, True, 630)
        My.Forms.Form1.Button3.PerformClick()
        Dim results = My.Forms.Results
        Assert.False(My.Forms.Form1.Enabled)
        Assert.True(results.Visible)
        ' These are the expected figures for a demand of 400, power factor 0.8, loading 80 and
        ' secondary voltage 0.4 on the first table at rating 630.
        Assert.Equal(500D, CDec(results.Label14.Text))
        Assert.Equal(625D, CDec(results.Label15.Text))
        Assert.Equal(630D, CDec(results.Label17.Text))
        Assert.Equal("Transformer Not in Violation", results.Label18.Text)
        Assert.Equal(6D, CDec(results.Label22.Text))
        Assert.Equal(8450D, CDec(results.Label23.Text))
        ' The label holds more digits than the test compares, so the value is rounded to two
        ' places first.
        Assert.Equal(15.24D, Math.Round(CDec(results.Label25.Text), 2))
        ' Each pair is a caption label and its value label. The report must hold one line per
        ' pair, caption text then value, in this order, with Label5 and Label26 last.
        Dim pairs = {(results.Label1, results.Label14), (results.Label2, results.Label15), (results.Label3, results.Label16),
                     (results.Label4, results.Label17), (results.Label6, results.Label18), (results.Label7, results.Label19),
                     (results.Label8, results.Label20), (results.Label9, results.Label21), (results.Label10, results.Label22),
                     (results.Label11, results.Label23), (results.Label12, results.Label24), (results.Label13, results.Label25),
                     (results.Label5, results.Label26)}
        ' Splitting on both CRLF and LF keeps the comparison valid whichever line ending the
        ' RichTextBox text uses.
        Assert.Equal(pairs.Select(Function(p) p.Item1.Text & p.Item2.Text), results.RichTextBox1.Text.Split({Environment.NewLine, vbLf}, StringSplitOptions.None))
        results.Close()
        Assert.True(My.Forms.Form1.Enabled)
        ' Closing disposed the Results default instance, so this click must show a newly created
        ' one.
        My.Forms.Form1.Button3.PerformClick()
        Assert.True(My.Forms.Results.Visible)
    End Sub

    <Fact>
    Public Sub SeeResultsFindsViolationsSecondTableAndOversizedRatings()
        ' The same load that passes at rating 630 must be flagged at 400.
        EnterData(400, 0.8D, 80, 0.4D, True, 400)
        My.Forms.Form1.Button3.PerformClick()
        Assert.Equal("Transformer in Violation", My.Forms.Results.Label18.Text)
        My.Forms.Results.Close()
        ' Unchecked type with rating 500 uses the second table, whose figures differ from the 6
        ' and 8450 given by the first.
        EnterData(400, 0.8D, 80, 0.4D, False, 500)
        My.Forms.Form1.Button3.PerformClick()
        Assert.Equal(4D, CDec(My.Forms.Results.Label22.Text))
        Assert.Equal(8850D, CDec(My.Forms.Results.Label23.Text))
        My.Forms.Results.Close()
        ' Dropping the demand to 100 at rating 630 checks the figures for a rating larger than the
        ' load needs.
        EnterData(100, 0.8D, 80, 0.4D, True, 630)
        My.Forms.Form1.Button3.PerformClick()
        Assert.Equal(3.41D, Math.Round(CDec(My.Forms.Results.Label24.Text), 2))
        Assert.Equal(14.85D, Math.Round(CDec(My.Forms.Results.Label26.Text), 2))
    End Sub
End Class
