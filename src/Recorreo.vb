Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Public Class Recorreo

    ''' <summary>
    ''' One message object is kept for the life of the form and reused on every click, which is why
    ''' the send path clears its recipients, subject, body and alternate views before filling them
    ''' again.
    ''' </summary>
    Dim correos As New MailMessage
    Dim envios As New SmtpClient
    Private Sub Recorreo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closing the window by any means brings back the Inicio form, so the user always lands on it
    ''' again.
    ''' </summary>
    Private Sub Recorreo_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Inicio.Show()
    End Sub

    ''' <summary>
    ''' Sends the stored key to the registered address, but only when the typed address matches it
    ''' and a connection is present; any exception along the way ends in a single error dialog.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim resp As Long
        Try
            Dim corre As String
            Dim Clave As String

            'Buscamos al usuario y la Clave
            corre = (wrapper.DecryptData(CorreoReg))
            Clave = PassUsuario
            ' The comparison uses the = operator, so under the default binary comparison the typed
            ' text must match the decrypted address exactly, including case and surrounding
            ' spaces.
            If TextBox1.Text = corre Then
                'Estamos en linea buscamos el correo si esta existe enviamos los datos
                If HayInternet() Then
                    'enviar correo 
                    Me.Cursor = Cursors.WaitCursor
                    Dim cuerpo As String
                    ' The HTML body takes the user name and licence text from labels on Inicio, so
                    ' that form must already be loaded, and it places the key itself in plain
                    ' text.
                    cuerpo = "<!DOCTYPE html><html xmlns='http//www.w3.org/1999/xhtml'><head><meta charset = 'utf-8' /> " &
                    "<title></title></head><body><table style='width: 278px;'><tbody><tr><td style='width: 63px;'><img src='https://accounting.example/conta/tlogo.png' " &
                    "alt='' width='64' height='62'/></td><td style='width: 178px;'><table style='width: 183px;'><tbody><tr><td style='width: 136px;'>accounting.example</td>" &
                    "</tr><tr><td style='width: 136px;'>Soporte DorroTro</td></tr></tbody></table></td></tr></tbody></table><h4><strong>&nbsp;Claves de Acceso DorroTro</strong>" &
                    "</h4><p>&nbsp;Autorizado el uso a <strong>" & Inicio.Label4.Text & ".</strong></p><p>&nbsp;Con Licencia <strong>" & Inicio.Label6.Text & ".</strong></p>" &
                     "<p><strong>&nbsp;Clave&nbsp; &nbsp; &nbsp;: </strong>" & Clave & "</p>" &
                   "<p>&nbsp;</p><ul Class='bullet-list'><li> Elimine este correo desde la Bandeja de Entrada y de la Papelera.</li>" &
                    "<li> No entregue su clave de acceso a terceros.</li><li> No anote sus claves de acceso en ning&uacute;n documento, evite utilizar contrase&ntilde;as que otros " &
                    "podr&iacute;an adivinar.</li></ul><p>&nbsp;</p><p>&nbsp;</p><p>&nbsp;</p><p>&nbsp;</p><p>&nbsp;</p></body></html>"
                    correos.To.Clear()
                    correos.Body = ""
                    correos.Subject = ""
                    correos.Body = cuerpo
                    correos.Subject = "DorroTro"
                    correos.IsBodyHtml = True
                    correos.To.Add(corre)
                    correos.From = New MailAddress("soporte@accounting.example")
                    correos.Priority = MailPriority.High
                    correos.BodyEncoding = Encoding.UTF8
                    ' The lazy pattern removes each tag but leaves entities, so
                    ' "<p>&nbsp;Clave</p>" becomes "&nbsp;Clave" in the plain-text view.
                    Dim strippedtext As String = Regex.Replace(cuerpo, "<(.|\n)*?>", String.Empty)
                    Dim textview As AlternateView = AlternateView.CreateAlternateViewFromString(strippedtext, Nothing, Net.Mime.MediaTypeNames.Text.Plain)
                    Dim htmlView As AlternateView = AlternateView.CreateAlternateViewFromString(cuerpo, Nothing, Net.Mime.MediaTypeNames.Text.Html)
                    ' Without this clear, a second click on the same form would add two more views
                    ' and the message would carry duplicates.
                    correos.AlternateViews.Clear()
                    ' Mail clients usually show the last alternate view they can render, so the
                    ' plain view goes first and the HTML view last.
                    correos.AlternateViews.Add(textview)
                    correos.AlternateViews.Add(htmlView)

                    ' Setting UseDefaultCredentials assigns the Credentials property, so the
                    ' explicit NetworkCredential below must come after it or it would be replaced.
                    envios.UseDefaultCredentials = True

                    ' La clave de la cuenta de envío es un ajuste de la instalación, no del programa.
                    envios.Credentials = New NetworkCredential("soporte@accounting.example", My.Settings.ClaveCorreo)
                    envios.Host = "mail.accounting.example"
                    envios.Port = My.Settings.PuertoP
                    envios.EnableSsl = True

                    ' Send blocks the UI thread until the server answers. If it throws, the catch
                    ' block restores the cursor and the success dialog is skipped.
                    envios.Send(correos)
                    Me.Cursor = Cursors.Default
                    resp = MessageBox.Show("Usuario Y Clave Enviados al Correo " & corre & vbCr & vbCr _
                        & "Si no ha recibido un correo en 10 minutos inténtelo de nuevo" & vbCr _
                    & "Revise su carpeta de SPAM" & vbCr & "Recuerde resguardar sus DATOS",
                    "DorroTro", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The form is disposed only after a successful send. After a failure it stays
                    ' open so the user can try again.
                    Dispose()
                    Inicio.Show()
                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Sin Conexión a Internet",
                    "Error en E-Mail", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("El correo ingresado no es el registrado",
                    "Error en E-Mail", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error recuperar Usuario y Clave",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose()
        Inicio.Show()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
