''' <summary>
''' Edits the requester, HR group, five additional email and VP contact settings: Load copies each
''' My.Settings value into its matching text box, and the button copies them back before hiding this
''' form and showing Form2.
''' </summary>
Public Class Form3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Text is stored exactly as typed, with no trimming or validation, so an empty box writes
        ' an empty value.
        My.Settings.ReqName = reqname.Text
        My.Settings.ReqUser = requser.Text
        My.Settings.ReqEmail = reqemail.Text

        My.Settings.hrgroupemail = hrgroupemail.Text

        My.Settings.add1email = add1email.Text
        My.Settings.add2email = add2email.Text
        My.Settings.add3email = add3email.Text
        My.Settings.add4email = add4email.Text
        My.Settings.add5email = add5email.Text

        My.Settings.vpname = vpname.Text
        My.Settings.vpemail = vpemail.Text

        ' Hide does not raise FormClosing, so that handler does not run on this path.
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load fires only on this instance's first show, so a re-show after Hide keeps the current
        ' box contents rather than re-reading settings.
        reqname.Text = My.Settings.ReqName
        requser.Text = My.Settings.ReqUser
        reqemail.Text = My.Settings.ReqEmail

        hrgroupemail.Text = My.Settings.hrgroupemail

        add1email.Text = My.Settings.add1email
        add2email.Text = My.Settings.add2email
        add3email.Text = My.Settings.add3email
        add4email.Text = My.Settings.add4email
        add5email.Text = My.Settings.add5email

        vpname.Text = My.Settings.vpname
        vpemail.Text = My.Settings.vpemail
    End Sub

    ''' <summary>
    ''' Closing writes nothing to My.Settings, so edits since the last Save Settings click are
    ''' dropped; the main window (Form2) is shown either way.
    ''' </summary>
    Private Sub Form3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub
End Class
