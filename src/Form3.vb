''' <summary>
''' A settings window lets the user pick the document box's background colour, text colour and font.
''' Each choice is applied at once to Documentbox on the default Form1 instance and saved to
''' My.Settings. On load the window copies the saved values into its swatches, caption and dialogs,
''' so each dialog opens on the current value. A reset button restores black on white with the
''' stored default font. Three more buttons open web pages in the system's default handler.
''' </summary>
Public Class Form3

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A user's close request is cancelled and the form only hidden, so this one instance and
        ' its chosen values survive to be shown again. A shutdown or an exit is let through.
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs only when the form is first shown; closing just hides it, so later showings
        ' keep whatever the handlers last set.
        textback.BackColor = My.Settings.bgcolor
        textbackcol.Color = My.Settings.bgcolor
        textcolor.BackColor = My.Settings.textcolor
        textcol.Color = My.Settings.textcolor
        fontlab.Text = My.Settings.font.Name & ", " & My.Settings.font.Size & " pt."
        fontbox.Font = My.Settings.font
    End Sub

    Private Sub textbackbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbackbutt.Click
        ' Only an OK result changes anything. The choice goes to the swatch, the live document box
        ' and settings, and Save writes it so it survives a restart.
        If textbackcol.ShowDialog = DialogResult.OK Then
            textback.BackColor = textbackcol.Color
            Form1.Documentbox.BackColor = textbackcol.Color
            My.Settings.bgcolor = textbackcol.Color
            My.Settings.Save()
        End If
    End Sub

    Private Sub textcolorbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textcolorbutt.Click
        If textcol.ShowDialog = DialogResult.OK Then
            textcolor.BackColor = textcol.Color
            Form1.Documentbox.ForeColor = textcol.Color
            My.Settings.textcolor = textcol.Color
            My.Settings.Save()
        End If
    End Sub

    Private Sub fontbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fontbutt.Click
        If fontbox.ShowDialog = DialogResult.OK Then
            ' The caption is built from name and size, for example a 12-point Arial gives "Arial,
            ' 12 pt.".
            fontlab.Text = fontbox.Font.Name & ", " & fontbox.Font.Size & " pt."
            Form1.Documentbox.Font = fontbox.Font
            My.Settings.font = fontbox.Font
            My.Settings.Save()
        End If
    End Sub

    Private Sub defaultbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles defaultbutt.Click
        textback.BackColor = Color.Black
        ' Dialog colours are reset too, so the next dialog opens on black and white rather than
        ' the old choice.
        textbackcol.Color = Color.Black
        Form1.Documentbox.BackColor = Color.Black
        My.Settings.bgcolor = Color.Black

        textcolor.BackColor = Color.White
        textcol.Color = Color.White
        Form1.Documentbox.ForeColor = Color.White
        My.Settings.textcolor = Color.White

        fontlab.Text = My.Settings.defont.FontFamily.Name & ", " & My.Settings.defont.Size & " pt."
        Form1.Documentbox.Font = My.Settings.defont
        fontbox.Font = My.Settings.defont
        My.Settings.font = My.Settings.defont
        ' A single Save covers all three reset values.
        My.Settings.Save()

        MsgBox("All Settings has been default", MsgBoxStyle.Information, "Message")
    End Sub

    Private Sub visitbutt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles visitbutt.Click
        ' Passing an address to Process.Start opens it with the system's default handler.
        Process.Start("http://devstudio.example/2014/03/main.html")
    End Sub

    Private Sub fbbutt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fbbutt.Click
        Process.Start("https://social.example/pages/devstudio")
    End Sub

    Private Sub morebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles morebutt.Click
        Process.Start("http://devstudio.example/2014/03/products.html")
    End Sub
End Class
