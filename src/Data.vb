''' <summary>
''' Enter transformer data into My.Settings, which Form1.Button3_Click reads. Form1 disables itself
''' while this form is open, so closing it, saved or not, enables Form1 again.
''' </summary>
Public Class Data

    Private Sub Data_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumericUpDown1.Value = My.Settings.pvoltage
        NumericUpDown2.Value = My.Settings.svoltage
        NumericUpDown3.Value = My.Settings.mdemand
        NumericUpDown4.Value = My.Settings.pf
        NumericUpDown5.Value = My.Settings.plp
        CheckBox1.Checked = My.Settings.type
        CheckBox1_CheckedChanged(CheckBox1, EventArgs.Empty)
        ComboBox1.SelectedItem = My.Settings.standardrating
    End Sub

    ''' <summary>
    ''' Offers only the ratings of the table that Button3_Click uses for the chosen type.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ComboBox1.Items.Clear()
        If CheckBox1.Checked Then
            ComboBox1.Items.AddRange(New Object() {100, 160, 200, 250, 315, 400, 600, 630, 800, 1000, 1250, 1600, 2000, 2500, 3150})
        Else
            ComboBox1.Items.AddRange(New Object() {50, 63, 100, 160, 200, 300, 500, 800, 1000, 1500, 2000, 2500, 3000})
        End If
    End Sub

    ''' <summary>
    ''' Button3_Click divides by pf, plp, svoltage and standardrating, so none of them may be zero.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If NumericUpDown2.Value = 0 Or NumericUpDown4.Value = 0 Or NumericUpDown5.Value = 0 Or ComboBox1.SelectedItem Is Nothing Then
            MessageBox.Show("Secondary voltage, power factor, permissible loading and standard rating must not be zero.", Me.Text)
            Exit Sub
        End If
        My.Settings.pvoltage = NumericUpDown1.Value
        My.Settings.svoltage = NumericUpDown2.Value
        My.Settings.mdemand = NumericUpDown3.Value
        My.Settings.pf = NumericUpDown4.Value
        My.Settings.plp = NumericUpDown5.Value
        My.Settings.type = CheckBox1.Checked
        My.Settings.standardrating = ComboBox1.SelectedItem
        My.Settings.Save()
        Form1.Button3.Enabled = True
        Me.Close()
    End Sub

    Private Sub Data_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Enabled = True
    End Sub

End Class
