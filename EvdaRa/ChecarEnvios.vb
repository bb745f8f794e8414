Imports System.Data.Odbc
Imports Microsoft.Win32
Imports System.Convert
Imports System.Net
Imports System.Net.Mail
Imports Utilities


''' <summary>
''' Form that drives WebBrowser1 through a remote portal: it logs in, submits a date range, scrapes
''' the result page into Tabla and ListBox1, and mails notices through Send. Each DocumentCompleted
''' event runs Poner_datos, which picks its step from ecr, so every page load, wanted or not,
''' advances the sequence by one.
''' </summary>
Public Class ChecarEnvios

    ''' <summary>
    ''' Step index read and advanced only by Poner_datos; Inicio and Boton_Actualizar_Click reset it
    ''' to -1 before the first navigation, so the first completed page takes the -1 branch and the
    ''' next one takes step 0.
    ''' </summary>
    Dim ecr As Integer 'En este indice guardaremos a que pagina nos hemos metido
    '-1 Primera vez
    'ninguna es que no hemos hecho nada. 
    '0 ya estamos en el portal
    '1 ya estamos en pagina de logeo
    '2 ya estamos logeados
    ' 3 ya depositamos los datos de fechas
    '4 nos hemos salido para no hacer loop
    '5 no pudo entrar al pagina de pemex
    Dim bini As Integer
    ''' <summary>
    ''' Set True on normal completion and on every error path; Inicio busy-waits on it, so any path
    ''' that never sets it keeps Inicio waiting.
    ''' </summary>
    Dim termino As Boolean = False
    ''' <summary>
    ''' Takes the text of the "maincontent" element, trims it to what follows the second "Estado",
    ''' collects one status entry per matching image into ListBox1 and hands the trimmed text to
    ''' llenar_tabla.
    ''' </summary>
    Private Sub Obtener_datos()
        Dim posicion As Integer
        Dim Buffer As String = "" ' variable general donde se concentraran todos los datos 1 por estacion
        Try
            Buffer = Me.WebBrowser1.Document.GetElementById("maincontent").InnerText
        Catch ex As Exception
            Send("Ralsavik Tubo Errores al tratar de Obtener los Resultados de los envios,PCE6")
            ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
            termino = True
        End Try


        Dim Buffer_temp As String
        Dim contador As Integer = 0
        ' Runs exactly twice. InStr is 1-based, so copying from index posicion + 5 starts at the
        ' first character after "Estado": for "xEstado12", InStr gives 2 and the copy starts at
        ' index 7, the "1". If the word is absent, InStr gives 0 and only the first five
        ' characters are dropped.
        Do
            Buffer_temp = ""

            posicion = InStr(Buffer, "Estado")
            For i As Integer = posicion + 5 To Buffer.Length - 1
                Buffer_temp = Buffer_temp + Buffer(i)
            Next
            Buffer = Buffer_temp
            contador = contador + 1
            If contador > 1 Then
                Exit Do
            End If
        Loop

        'Aqui obtengo el estado de cada una de los envios 
        For Each img As HtmlElement In Me.WebBrowser1.Document.Images

            If (img.GetAttribute("src").Contains("verde") = True) Then
                Me.ListBox1.Items.Add("Completado")

            End If
            If (img.GetAttribute("src").Contains("rojo") = True) Then
                Me.ListBox1.Items.Add("Incompleto")
            End If
        Next


        llenar_tabla(Buffer)


        ' Runs after llenar_tabla has reached Estado_row, which has already started the logout
        ' navigation and set termino.
        Me.WebBrowser1.Navigate("www.proveedor.example")

    End Sub

    ''' <summary>
    ''' Fixed-width parser. band = 5 means "at the start of a row". A row is a 10-character date
    ''' followed by seven single-digit codes, e.g. "01/03/2024" then "6666666" gives ex through adsp
    ''' all 6. After a row band drops to 0, and the fifth following space sets it back to 5.
    ''' </summary>
    Private Sub llenar_tabla(ByVal Buffer As String)
        Dim fech As Object = ""
        Dim ex As Object = 0
        Dim re As Object = 0
        Dim ven As Object = 0
        Dim deq As Object = 0
        Dim disp As Object = 0
        Dim ata As Object = 0
        Dim adsp As Object = 0
        Dim est As Object = 0
        Dim band As Object = 5
        Dim cerotojo As Object = 0


        'empezamos por egistrar los datos
        Try
            For int As Integer = 0 To Buffer.Length - 1
                ' Option Strict is off, so the Object holding 5 and the string "5" compare as
                ' numbers.
                If band = "5" Then  'Esta es la primera vez que corremos la funcion iniciamos 

                    ' At a row start, a CR or LF is skipped while band stays 5, and a "t" or "T"
                    ' ends parsing.
                    If Buffer(int) = "t" Or Buffer(int) = "T" Or Buffer(int).ToString = Chr(13) Or Buffer(int).ToString = Chr(10) Then

                        If Buffer(int).ToString = Chr(13) Or Buffer(int).ToString = Chr(10) Then
                            Continue For
                        End If


                        ' Moving int to the last index makes the For loop's Next leave the loop.
                        int = Buffer.Length - 1
                    Else
                        For intern As Integer = int To int + 9
                            fech = fech + Buffer(intern)
                        Next
                        int = int + 10

                        ' Each code is exactly one character. A non-digit makes ToDecimal throw a
                        ' FormatException, which lands in the Catch below and abandons the rest of
                        ' the table.
                        ex = System.Convert.ToDecimal(Buffer(int).ToString)

                        int = int + 1
                        re = System.Convert.ToDecimal(Buffer(int).ToString)


                        int = int + 1
                        ven = System.Convert.ToDecimal(Buffer(int).ToString)

                        int = int + 1
                        deq = System.Convert.ToDecimal(Buffer(int).ToString)
                        int = int + 1

                        disp = System.Convert.ToDecimal(Buffer(int).ToString)
                        int = int + 1

                        ata = System.Convert.ToDecimal(Buffer(int).ToString)
                        int = int + 1

                        adsp = System.Convert.ToDecimal(Buffer(int).ToString)

                        'encontramos el fin estatus del envio se hace en esta linea
                        For intern As Integer = int To Buffer.Length - 1
                            If Buffer(intern) = " " Then
                                est = Convert.ToDecimal(Buffer(intern - 1).ToString)
                                intern = Buffer.Length - 1
                            End If
                        Next

                        If (ex <> 6) Or (re <> 6) Or (ven <> 6) Or (deq <> 6) Or (disp <> 6) Or (ata <> 6) Or (adsp <> 6) Then
                            cerotojo = 1
                        End If

                        ' Row values follow the grid's column order: the date, the seven codes,
                        ' then a fixed False.
                        Tabla.Rows.Add(fech, ex, re, ven, deq, disp, ata, adsp, False)

                        fech = ""
                        band = 0

                    End If


                Else

                    ' Reached only while band is 0 to 4, so each space moves the row boundary one
                    ' step closer.
                    If Buffer(int) = " " Then  'Buscamos el siguiente espacio para hacer un cambio de linea 
                        If band <> 5 Then 'si ya comensamos  un elemento, incrementamos el banderin 
                            band = band + 1
                        End If
                    End If

                End If

            Next

            ' Called inside the Try, so an exception in Estado_row, such as ListBox1 holding too
            ' few entries, is handled by this Catch.
            Estado_row()
        Catch exc As Exception
            ' Re-enables the controls that Boton_Actualizar_Click disabled, since Estado_row will
            ' not run to do it.
            Fecha_Fin.Enabled = True
            Fecha_Ini.Enabled = True
            Boton_Actualizar.Enabled = True
            Send("Ralsavik Tubo Errores en su ejecucion, es necesario checarlo,PCE1")
            ErrorHandler.WriteEventLog(exc.ToString(), EventLogEntryType.Error)
            termino = True
        End Try


    End Sub
    ''' <summary>
    ''' Copies ListBox1 entries 0, 2, 4… into the Estado cells. A row dated yesterday, in dd/MM/yyyy
    ''' form, that is "Incompleto" triggers a mail: run on 15/03/2024, it matches "14/03/2024". It
    ''' then restores the controls, logs out and sets termino.
    ''' </summary>
    Public Sub Estado_row()
        Dim conta As Integer = 0
        Dim a As Integer = 0

        For a = 0 To Tabla.Rows.Count() - 1

            Tabla.Rows(a).Cells("Estado").Value = ListBox1.Items(conta)
            If Tabla.Rows(a).Cells("fecha").Value = Format(DateAdd("d", -1, Now), "dd/MM/yyyy") Then
                If Tabla.Rows(a).Cells("Estado").Value = "Incompleto" Then
                    Send(Tabla.Rows(a).Cells("fecha").Value)
                End If
            End If

            conta = conta + 2
        Next
        Fecha_Fin.Enabled = True
        Fecha_Ini.Enabled = True
        Etiqueta_estado.Visible = False
        Boton_Actualizar.Enabled = True
        WebBrowser1.Navigate("http://www.comercialrefinacion.pemex.com/portal/menu/controlador?Destino=menu_home.jsp&logout=true")

        termino = True
    End Sub

    ''' <summary>
    ''' Cancelling NewWindow keeps every page inside WebBrowser1, where Poner_datos can see its
    ''' DocumentCompleted.
    ''' </summary>
    Private Sub bloquear_popup(ByVal ppDisp As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Builds and sends a notice mail. The station name comes from the database, and the user name,
    ''' recipients and SMTP login come from the PS2\Ini registry key. Database errors are only
    ''' logged, leaving Estacion empty.
    ''' </summary>
    Public Sub Send(ByVal datos As String)
        Dim cnx As OdbcConnection = New OdbcConnection("Dsn=PS2;uid=ps2")
        Dim cmd As OdbcCommand
        Dim consulta As String = "SELECT Nombre FROM Estacion"
        Dim OdbcReader As OdbcDataReader = Nothing
        Dim regg As RegistryKey
        Dim usuario As String
        regg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        usuario = Convert.ToString(regg.GetValue("clavepemex"))
        Dim Estacion As String = ""
        Try
            cnx.Open()
            Try
                cmd = New OdbcCommand(consulta, cnx)

                OdbcReader = cmd.ExecuteReader()
                ' Every row overwrites Estacion, so the last row returned is the one used.
                While OdbcReader.Read()
                    Estacion = OdbcReader.GetString(0)
                End While

            Catch ex As Exception
                ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
            End Try
        Catch sqle As Exception

            ErrorHandler.WriteEventLog(sqle.ToString, EventLogEntryType.Error)

        Finally
            If OdbcReader IsNot Nothing Then OdbcReader.Close()
            cnx.Close()
        End Try

        Dim correo As New MailMessage()
        correo.From = New MailAddress("avisos@notificaciones.example")
        correo.To.Add("avisos@notificaciones.example")
        Dim enviar_a_administrador As String = regg.GetValue("CVAdmin").ToString
        ' Recipients are the fixed address plus each comma-separated entry of CVAdmin, taken as
        ' split with no trimming.
        Dim correos_admins() As String = enviar_a_administrador.Split(",")


        For Each individual_correo As String In correos_admins
            correo.To.Add(individual_correo)
        Next

        correo.Subject = "Error en Envio de archivos en la  Estación" + Estacion
        correo.Body = "Estacion: " + Estacion + vbCr + _
                                  "Usuario Web: " + usuario + vbCr + _
                                  datos


        Dim smtp As New SmtpClient("smtp.gmail.com")
        smtp.Port = 587
        smtp.Credentials = New System.Net.NetworkCredential(Convert.ToString(regg.GetValue("SMTPAvisosUsuario")), Convert.ToString(regg.GetValue("SMTPAvisosPasswd")))
        ' With port 587, EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
        smtp.EnableSsl = True
        Try
            smtp.Send(correo)
        Catch ex As SmtpException
            MsgBox("No se pudo Enviar la notificacion a SISVOL, Favor de LLamar a nuestras oficinas, el dia de ayer no entraron los archivos correctamente, Es muy importante su colaboración", MsgBoxStyle.Critical)
            termino = True
        Finally
            correo.Dispose()
            smtp.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Step machine for the login, query and scrape sequence. The If blocks are tested in order
    ''' within one call, so ecr = 5 set in step 0 is handled by the ecr = 5 block in the same call
    ''' before the final increment moves it to 6, where no step matches.
    ''' </summary>
    Private Sub Poner_datos(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim reg As RegistryKey
        Dim usuario As String
        Dim passe As String
        Dim fecha_act As Date
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        usuario = Convert.ToString(reg.GetValue("clavepemex"))
        passe = Convert.ToString(reg.GetValue("pswwd"))


        If ecr = -1 Then 'Quiere decir que esta entrando por la primera vez 
            Try
                ' Loads the logout URL so the next completed page is a fresh login page.
                WebBrowser1.Navigate("http://www.comercialrefinacion.pemex.com/portal/menu/controlador?Destino=menu_home.jsp&logout=true") 'entra a la pag de logeo	

            Catch ex As Exception

            End Try

        End If

        If ecr = 0 Then

            ' Any other page title stops the sequence through ecr = 5.
            If WebBrowser1.Document.Title.Contains("Portal Comercial de PEMEX REFINACION") Then
                Try
                    'Buscamos usuario y passwd en el registro
                    If bini = 0 Then
                        If usuario <> "" And passe <> "" Then
                            WebBrowser1.Document.GetElementById("usuario").InnerText = usuario

                            WebBrowser1.Document.GetElementById("contrasena").InnerText = passe
                        Else
                            ecr = 5 'No tenemos el usuario 
                        End If

                    Else
                        If nombre_usuario.Text <> "" And contraseña_usuario.Text <> "" Then
                            WebBrowser1.Document.GetElementById("usuario").InnerText = nombre_usuario.Text

                            WebBrowser1.Document.GetElementById("contrasena").InnerText = contraseña_usuario.Text
                        Else
                            ecr = 5 'No tenemos el usuario 
                        End If
                    End If

                    ' The login button is clicked only when both credential values are non-empty.
                    If ecr <> 5 Then
                        WebBrowser1.Document.GetElementById("botonEntrar").InvokeMember("click") 'como estamos en la pagina de login iniciamos el logeo
                    End If
                Catch ex As Exception

                    Fecha_Fin.Enabled = True
                    Fecha_Ini.Enabled = True
                    Boton_Actualizar.Enabled = True
                    Etiqueta_estado.Visible = False
                    Send("Ralsavik no pudo hacer login en la pagina de pemex checar usuario y contrasenia")
                    ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
                    termino = True
                End Try
            Else
                ecr = 5
            End If


        End If
        ' The page completed after the login click; moves to the query page.
        If ecr = 1 Then ' ECR = 1 quiere decir que ya estamos logueados 
            Try
                WebBrowser1.Navigate("http://www.comercialrefinacion.pemex.com/portal/sccvi020/controlador?Destino=sccvi020_01.jsp")
            Catch ex As Exception
                Fecha_Fin.Enabled = True
                Fecha_Ini.Enabled = True
                Boton_Actualizar.Enabled = True
                Etiqueta_estado.Visible = False
                Send("Ralsavik no pudo accesar a la pagina de pemex , tal vez esta en mantenimiento.")
                termino = True
                ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)

            End Try

        End If
        If ecr = 2 Then
            fecha_act = Now.Date
            Try
                ' Both dates go into the form as dd/MM/yyyy before it is submitted.
                WebBrowser1.Document.GetElementById("fini").InnerText = Format(Fecha_Ini.Value, "dd/MM/yyyy")
                WebBrowser1.Document.GetElementById("ffin").InnerText = Format(Fecha_Fin.Value, "dd/MM/yyyy")
                WebBrowser1.Document.GetElementById("forma").InvokeMember("Submit")
            Catch ex As Exception
                Fecha_Fin.Enabled = True
                Fecha_Ini.Enabled = True
                Boton_Actualizar.Enabled = True
                Etiqueta_estado.Visible = False
                Send("Ralsavik No pudo recuperar los envios en pemex , tal vez la contrasenia es incorrecta")
                ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
                termino = True
            End Try
        End If
        ' The page completed after the submit holds the results.
        If ecr = 3 Then ' Ya proporcionamos los datos de fechas 
            Obtener_datos()
        End If
        ' Only logs and sets termino; unlike the other error paths, it neither sends mail nor
        ' re-enables controls.
        If ecr = 5 Then 'tenos que salirnos del programa por este error
            ErrorHandler.WriteEventLog("Ralsavik No pudo entrar al portal de PEMEX", EventLogEntryType.Error)

            termino = True
        End If
        ' Runs on every call, including error paths, so later page loads fall through without a
        ' matching step.
        ecr = ecr + 1


    End Sub
    ''' <summary>
    ''' True when Fecha_Fin is before Fecha_Ini plus 7 days. With a start of 01/03, the end 07/03
    ''' passes and 08/03 fails. An end earlier than the start also passes.
    ''' </summary>
    Private Function validar_fecha() As Boolean
        Dim temp As Date
        temp = Fecha_Ini.Value
        temp = DateAdd("d", 7, temp)
        If temp.Date > Fecha_Fin.Value.Date Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub ChecarEnvios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim reg As RegistryKey
        Dim usuario As String
        Dim passe As String
        Dim Cambiar_empresa As String
        bini = 1
        ' The default range is seven calendar days ending at Fecha_Fin, which validar_fecha
        ' accepts.
        Fecha_Ini.Value = DateAdd("d", -6, Fecha_Fin.Value)
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        usuario = Convert.ToString(reg.GetValue("clavepemex"))
        passe = Convert.ToString(reg.GetValue("pswwd"))
        Cambiar_empresa = Convert.ToString(reg.GetValue("cemaster"))
        nombre_usuario.Text = usuario
        contraseña_usuario.Text = passe
        ' The credential fields are filled either way but shown only when cemaster is "si".
        If Cambiar_empresa = "si" Then
            Label_contraseña.Visible = True
            Label_usuario.Visible = True
            nombre_usuario.Visible = True
            contraseña_usuario.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Synchronous run: loads the registry credentials, starts the sequence and pumps messages
    ''' until termino is set, then copies each row's Estado and fecha into the two lists. With no
    ''' stored password it returns at once with terminado True and the lists untouched.
    ''' </summary>
    Public Sub Inicio(ByRef Estados As ListBox, ByRef Fechas As ListBox, ByRef terminado As Boolean)
        Fecha_Ini.Value = DateAdd("d", -6, Fecha_Fin.Value)
        Dim reg As RegistryKey
        Dim usuario As String
        Dim passe As String
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        usuario = Convert.ToString(reg.GetValue("clavepemex"))
        passe = Convert.ToString(reg.GetValue("pswwd"))
        nombre_usuario.Text = usuario
        contraseña_usuario.Text = passe
        bini = 0
        ecr = -1
        ListBox1.Items.Clear()
        Tabla.Rows.Clear()
        If passe <> "" Then
            termino = False
            Try

                WebBrowser1.Navigate("http://www.comercialrefinacion.pemex.com/portal") 'entra a la pag de logeo				
            Catch ex As Exception
                Send("Ralsavik Tubo Errores en su ejecucion, es necesario checarlo,No se pudo navegar la el portal por el error " + ex.ToString())
                ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
                termino = True
            End Try
            ' DoEvents lets WebBrowser1 raise DocumentCompleted on this same thread while the call
            ' waits.
            While termino = False
                Application.DoEvents()
            End While

            For i As Integer = 0 To Tabla.Rows.Count - 1
                Estados.Items.Add(Tabla.Rows(i).Cells("Estado").Value)
                Fechas.Items.Add(Tabla.Rows(i).Cells("fecha").Value)
            Next
            terminado = True
        Else
            terminado = True
        End If
    End Sub
    ''' <summary>
    ''' Interactive run. It returns right after starting navigation; the controls stay disabled
    ''' until Estado_row or an error path re-enables them.
    ''' </summary>
    Private Sub Boton_Actualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_Actualizar.Click
        ecr = -1
        bini = 1
        'Verificar que no haya mas de 7 dias de diferencia entre las fechas
        Etiqueta_Dias.Visible = False
        Etiqueta_estado.Visible = False
        If validar_fecha() Then
            Boton_Actualizar.Enabled = False
            ListBox1.Items.Clear()
            Tabla.Rows.Clear()
            Fecha_Fin.Enabled = False
            Fecha_Ini.Enabled = False
            Etiqueta_estado.Visible = True
            WebBrowser1.Navigate("http://www.comercialrefinacion.pemex.com/portal") 'entra a la pag de logeo	
        Else
            Etiqueta_Dias.Visible = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any width other than 1076 switches to 1076; the height is always set to 400.
        If Size.Width = 1076 Then
            Size = New Size(599, 400)
        Else
            Size = New Size(1076, 400)
        End If
    End Sub
End Class
