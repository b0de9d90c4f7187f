Partial Class MailboxDS
End Class
