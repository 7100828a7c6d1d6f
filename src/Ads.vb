''' <summary>
''' Shows an ad form whose skip bar stays disabled while the Waiter timer counts down, then enables
''' it and lets the blink timer animate its label. Mouse handlers swap the bar between a pressed
''' black look and a released white look, and blink_Tick reads that colour to pick the label colour.
''' Clicking the bar sets the skipped flag, hides the form and follows the page's skip link in
''' WebBrowser1 if one is found. The killer timer then closes the form, and the flag keeps that
''' close from also closing Form1.
''' </summary>
Public Class Ads
    Dim countdown, skipped As Integer
    Sub centerlabel()
        ' Keeps the label horizontally centred in the bar at a fixed top of 7. The division gives
        ' a Double that is rounded on conversion, so a bar of 200 and a label of 101 give 49.5,
        ' which becomes 50.
        Me.adlab.Location = New Point((Me.adbar.Width - Me.adlab.Width) / 2, 7)
    End Sub

    Private Sub Ads_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' skipped stays 0 until the skip prompt is clicked, so closing early also closes Form1, the
        ' main form, which ends the application.
        If skipped = 0 Then
            Form1.Close()
        End If
    End Sub

    Private Sub Ads_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        centerlabel()
        countdown = 5
        skipped = 0
        Me.Waiter.Start()
        ' Both controls stay disabled until the countdown ends, so clicks cannot skip early.
        Me.adlab.Enabled = False
        Me.adbar.Enabled = False
    End Sub

    Private Sub adsform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Waiter is also started in Ads_Load, and starting a running timer has no further effect.
        Me.Waiter.Start()
    End Sub

    Private Sub Waiter_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Waiter.Tick
        ' countdown starts at 5, so ticks show (4) down to (0) and the sixth tick, about six
        ' seconds in, shows the prompt.
        If countdown = 0 Then
            Me.Waiter.Stop()
            Me.adlab.Text = "Skip Ad Here >>>"
            centerlabel()
            Me.adlab.ForeColor = Color.Black
            Me.blink.Start()
            Me.adlab.Enabled = True
            Me.adbar.Enabled = True
        Else
            countdown = countdown - 1
            Me.adlab.Text = "Skip Ad in (" & countdown & ")"
            centerlabel()
        End If

    End Sub

    Private Sub blink_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles blink.Tick
        ' A black bar means the mouse is held down, so red turns white there instead of black.
        ' White on the white bar, left by a press that ended off the bar, turns red.
        If Me.adlab.ForeColor = Color.Black And Me.adbar.BackColor = Color.White Then
            Me.adlab.ForeColor = Color.Red
        ElseIf Me.adlab.ForeColor = Color.Black And Me.adbar.BackColor = Color.Black Then
            Me.adlab.ForeColor = Color.Red
        ElseIf Me.adlab.ForeColor = Color.Red And Me.adbar.BackColor = Color.White Then
            Me.adlab.ForeColor = Color.Black
        ElseIf Me.adlab.ForeColor = Color.Red And Me.adbar.BackColor = Color.Black Then
            Me.adlab.ForeColor = Color.White
        ElseIf Me.adlab.ForeColor = Color.White And Me.adbar.BackColor = Color.White Then
            Me.adlab.ForeColor = Color.Red
        End If
        If Me.adlab.Text = "Skip Ad Here >>>" Then
            ' The arrows cycle through one, two and three on each tick.
            Me.adlab.Text = "Skip Ad Here >"
        ElseIf Me.adlab.Text = "Skip Ad Here >" Then
            Me.adlab.Text = "Skip Ad Here >>"
        ElseIf Me.adlab.Text = "Skip Ad Here >>" Then
            Me.adlab.Text = "Skip Ad Here >>>"
        End If

        ' The text width changes with each arrow count, so the label is centred again.
        centerlabel()
    End Sub

    Private Sub adlab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles adbar.Click, adlab.Click
        Me.blink.Stop()
        ' This is set before Hide and the later Close, so FormClosing leaves Form1 open.
        skipped = 1
        Me.Hide()
        ' Any failure here, such as a document that has not loaded, is ignored and the form still
        ' closes.
        Try
            For Each t As HtmlElement In WebBrowser1.Document.Links
                If t.Id = "skip_button" Then
                    Me.WebBrowser1.Navigate(t.GetAttribute("href"))
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try
        ' The form is closed on a killer tick after this handler returns, not here.
        Me.killer.Start()

    End Sub

    Private Sub adbar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles adbar.MouseDown, adlab.MouseDown
        Me.adbar.BackgroundImage = My.Resources.bar_small_2
        ' blink_Tick reads this black colour as the pressed state.
        Me.adbar.BackColor = Color.Black
        If Not Me.adlab.ForeColor = Color.White Then
            Me.adlab.ForeColor = Color.White
        End If
    End Sub

    Private Sub adbar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles adbar.MouseUp, adlab.MouseUp
        Me.adbar.BackgroundImage = My.Resources.bar_small
        ' Only the bar is reset here; blink_Tick restores the label colour on its next tick.
        Me.adbar.BackColor = Color.White
    End Sub

    Private Sub killer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles killer.Tick
        Me.Close()
    End Sub

End Class
