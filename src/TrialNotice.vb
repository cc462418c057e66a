''' <summary>
''' Trial dialog: on load it reads settings to show either a fixed day count or the stored expiry
''' date; OK opens Form2 before closing, Cancel only closes, and Button1 opens a web page.
''' </summary>
Public Class TrialNotice

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start("http://shop.example/Ultimate%20Measurement%20Converter")
    End Sub

    Private Sub TrialNotice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Settings.FirstUse = True Then
            ' On first use the integer 7 is converted implicitly to the text "7".
            LblNumberOfDays.Text = 7
        Else
            ' ExpDate comes from settings; the day-count labels are blanked so only this sentence
            ' shows.
            Label2.Text = "This trial will expire " & My.Settings.ExpDate
            LblNumberOfDays.Text = ""
            Label3.Text = ""
        End If
    End Sub
End Class
