' Builds an HTML personnel change request email from the form's fields and saved settings, sends
' it over SMTP, and then switches to Form2. The MailMessage and SmtpClient fields live as long as
' the form, so each click rebuilds the same message object. Load fills the requester and approver
' labels from settings, and closing the form also brings up Form2.
Imports System.Net.Mail

Public Class Form1
    Private email As New MailMessage
    Private smtp As New SmtpClient
    Private mail As MailAddress
    Private intro As String
    Private outro As String

    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click
        intro = "An Harborline Manager/Director has initiated a personnel change request. Below you will find the information changes requested."
        outro = "Please email HR if you have any questions. All changes must be approved before submitting this request.<br>"
        ' The message is reused across clicks, so without these clears a retry after a failed send
        ' would add every address a second time.
        email.To.Clear()
        email.CC.Clear()
        email.Bcc.Clear()
        email.Subject = "Requester Notification " & "(" & empname.Text & ")"
        email.IsBodyHtml = True
        email.Body = "<img src=" & """" & "https://www.harborline.example/wp-content/uploads/2019/08/hrreqlogoweb.png" & """" & ">" & "<br><br>"
        ' Effective Date takes only the date part of the picker's value, and Approver is read from
        ' settings rather than from an input on the form.
        email.Body += intro & "<br><br>Name: " & empname.Text & "<br>Job Title: " & emptitle.Text & "<br>Job Location: " & empLoc.Text & "<br>Effective Date: " & empchange.Value.Date & "<br>Salary: " & empsalary.Text & "<br>2nd Shift: " & empshift2.Text & "<br>3rd Shift: " & empshift3.Text & "<br>End of Tour Bonus: " & emptourbonus.Text & "<br>Workers Comp: " & empwcomp.Text & "<br>Vacation: " & empvac.Text & "<br>Holiday: " & emphol.Text & "<br>Floating Holiday: " & empfhol.Text & "<br>Sick Days: " & empsick.Text & "<br>Approver: " & My.Settings.vpname & "<br>Health/Wellness: " & emphw.Text & "<br>Reason for Request: " & empreason.Text & "<br><br>" & outro
        email.Body += "<br><br>" & "<img src=" & """" & "https://www.harborline.example/wp-content/uploads/2019/05/Harborline-Button.png" & """" & ">"
        email.Bcc.Add(My.Settings.hrgroupemail)
        email.CC.Add(My.Settings.ReqEmail)
        email.To.Add(My.Settings.vpemail)
        ' Each optional extra recipient is added only when its setting is non-empty, so blank
        ' slots are skipped.
        If My.Settings.add1email.Length > 0 Then email.To.Add(My.Settings.add1email)
        If My.Settings.add2email.Length > 0 Then email.To.Add(My.Settings.add2email)
        If My.Settings.add3email.Length > 0 Then email.To.Add(My.Settings.add3email)
        If My.Settings.add4email.Length > 0 Then email.To.Add(My.Settings.add4email)
        If My.Settings.add5email.Length > 0 Then email.To.Add(My.Settings.add5email)

        smtp.EnableSsl = True
        smtp.Port = 587
        smtp.Host = My.Settings.smtphost
        ' The sender is the requester's address, which is also the CC recipient; the login pairs
        ' the stored user name with the password typed into reqpass.
        email.From = New MailAddress(My.Settings.ReqEmail)
        smtp.Credentials = New Net.NetworkCredential(My.Settings.ReqUser, reqpass.Text)
        ' If Send fails, the error is shown and nothing below runs: no confirmation appears, the
        ' password stays entered and the form stays open for a retry.
        Try
            smtp.Send(email)
        Catch ex As SmtpException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try
        MsgBox("Request change emails have been dispatched.", , "Confirmation")
        ' The password is cleared only on this success path.
        reqpass.Text = ""
        Me.Hide()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Closing shows Form2 just as a successful send does, and the close is not cancelled.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReqName.Text = "Req: " & My.Settings.ReqName
        vpappr.Text = My.Settings.vpname
    End Sub
End Class
