Imports System.Net.Mail

Public Class CEmail


	''' <summary>
	''' Builds a fixed HTML page and mails it in one call, with no parameters; any failure reaches
	''' the caller.
	''' </summary>
	Public Sub Send()

		Try
			' Both Using blocks dispose the message and the client even when sending throws.
			Using smtp As SmtpClient = New SmtpClient
			smtp.UseDefaultCredentials = False
			smtp.Credentials = New System.Net.NetworkCredential("sender@mailhost.example", "SMTP_PASSWORD_PLACEHOLDER")
			smtp.Port = 25
			smtp.Host = "mail.mailhost.example"
			' On port 25 SmtpClient upgrades the plain connection with STARTTLS rather than
			' opening an implicit TLS connection.
			smtp.EnableSsl = True


			Dim q As String
			' The page is built line by line with CRLF between lines, and no stylesheet file is
			' attached.
			q = "<!DOCTYPE html>"
			q = q & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" xml:lang=""en"" lang=""en"" >"
			q = q & vbCrLf & "	<head>"
			q = q & vbCrLf & "		<meta http-equiv=""content-type"" content=""text/html"" charset=""utf-8"" />"
			q = q & vbCrLf & "		<title>resumen_de_caja</title>"
			q = q & vbCrLf & "		<meta name=""viewport"" content=""width=device-width, initial-scale=1.0"">"
			q = q & vbCrLf & "		<meta name=""description"" content="""" >"
			q = q & vbCrLf & "		<link rel=""StyleSheet"" href=""resumen_de_caja.css"" />"
			q = q & vbCrLf & "		<script src=""https://secure.exportkit.com/cdn/js/ek_googlefonts.js?v=6""></script>"
			q = q & vbCrLf & "		<!-- Add your custom HEAD content here -->"
			q = q & vbCrLf & "	</head>"
			q = q & vbCrLf & "	<body>"
			q = q & vbCrLf & "		Prueba"
			q = q & vbCrLf & "		</body>"
			q = q & vbCrLf & "</html>"



			Using msg As New MailMessage
			msg.From = New MailAddress("sender@mailhost.example") '"FROM email address here"
			msg.To.Add("recipient@mailhost.example") 'TO email address here
			msg.Subject = "HTML"
			msg.Body = q
			' Without this flag the markup would arrive as plain text.
			msg.IsBodyHtml = True
			' Asks the server for a delivery notice only on failure; servers may ignore it.
			msg.DeliveryNotificationOptions = DeliveryNotificationOptions.OnFailure
			smtp.Send(msg)
			End Using
			End Using
		Catch ex As Exception
			' A bare Throw rethrows the same exception and keeps its original stack trace.
			Throw
		End Try

	End Sub

End Class
