Imports System.Windows.Forms
Imports System.IO
Imports System.Reflection
Imports EvdaRa
Imports Utilities

''' <summary>
''' Issue 8: Configuracion, FormTanques and FormLicencia, created and driven through their own
''' handlers on the test database (DSN PS2), the registry of the test HOME and the HTTP stand-in.
''' </summary>
Public Class ScreensATests
    Implements IDisposable

    Private ReadOnly reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
    Private ReadOnly formas As New List(Of Form)
    Private ReadOnly datos As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "data")

    Public Sub New()
        EvdaRa.My.MySettings.Default("PS2ConnectionString") = "Dsn=PS2;uid=ps2" ' see StartTests.New
        reg.SetKeyValue("TanquesRed", "")
        Dispose()
    End Sub

    ''' <summary>Closes the forms and puts back the seeded options (database/ps2.sql, registry) that these tests change.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        formas.ForEach(Sub(f) f.Dispose())
        Consulta("UPDATE volOpciones SET ClavePEMEX = '0000000000', protocolo = 2, Puerto = 1, RutaReportes = 'Reportes'")
        For Each n In {"checarEnvios", "aerror", "rutaCER", "rutaKEY", "ClavePrivada"}
            reg.SetKeyValue(n, "")
        Next
    End Sub

    ''' <summary>Shows the form (its Load runs) as its caller would, and keeps it for disposal.</summary>
    Private Function Abre(Of T As Form)(f As T) As T
        formas.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs a Private handler of the form, answering the modal windows it opens.</summary>
    Private Shared Function Llama(f As Form, handler As String, ParamArray respuestas() As String) As List(Of String)
        Return Respondiendo(Sub() f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty}), respuestas)
    End Function

    ''' <summary>Types into a bound control. Leaving it makes its binding write the row; without focus
    ''' under Xvfb (and with Mono's Form.Validate not implemented) the binding is told to write.</summary>
    Private Shared Sub Escribe(caja As Control, valor As Object)
        If TypeOf caja Is ComboBox Then CType(caja, ComboBox).SelectedValue = valor Else caja.Text = valor
        caja.DataBindings(0).WriteValue()
    End Sub

    <Fact>
    Public Sub ConfiguracionLoadsAndSavesItsSettings()
        reg.SetKeyValue("usuarioweb", "estacion07")
        Dim f = Abre(New Configuracion())
        Assert.Equal("0000000000", f.ClaveClienteTextBox.Text)
        Assert.True(f.RedCheckBox.Checked) ' volOpciones.protocolo 2
        Assert.Equal("estacion07", f.ClavePortalTextBox.Text)
        Assert.Equal("COM1", f.GetPort().PortName)
        Assert.DoesNotContain(f.TabPage3, f.TabControl1.TabPages.Cast(Of TabPage)) ' hidden tabs
        f.VeederRootCheckBox.Checked = True
        Assert.NotNull(f.VeederRootCheckBox.BackgroundImage)
        f.ClaveClienteTextBox.Text = "12345"
        f.ClavePortalTextBox.Text = "estacion08"
        f.PasswordTextBox.Text = "secreto"
        f.txtRutaCER.Text = Path.Combine(datos, "prueba.cer")
        f.txtRutaKEY.Text = Path.Combine(datos, "prueba.key")
        f.txtClavePrivada.Text = "clave123"
        f.PortNameComboBox.Text = "COM3"
        f.ChecadorEnvios.Checked = True
        f.CheckBoxE.Checked = True
        f.txtSegundos.Text = "45"
        Assert.Empty(Llama(f, "OKButton_Click"))
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("0000012345|0|3", Consulta("SELECT ClavePEMEX || '|' || protocolo || '|' || Puerto FROM volOpciones"))
        Assert.Equal({"0000012345", "estacion08", "secreto", "Si", "45", ""}, {"clavepemex", "usuarioweb", "pswwd", "checarEnvios", "aerror", "TanquesRed"}.Select(Function(n) reg.GetKeyValue(n)))
        Assert.Equal("COM3", Abre(New Configuracion()).GetPort().PortName)
    End Sub

    ''' <summary>Certificates that PS3.CVEnvio refuses (wrong key password): OK shows why, saves nothing and the dialog stays open.</summary>
    <Fact>
    Public Sub ConfiguracionReportsRefusedCertificates()
        Dim f = Abre(New Configuracion())
        f.txtRutaCER.Text = Path.Combine(datos, "prueba.cer")
        f.txtRutaKEY.Text = Path.Combine(datos, "prueba.key")
        f.txtClavePrivada.Text = "mala"
        f.VeederRootCheckBox.Checked = True
        Assert.StartsWith("Ocurrio un error al validar los certificados", Llama(f, "OKButton_Click").Single())
        Assert.Equal("2", Consulta("SELECT protocolo FROM volOpciones"))
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
    End Sub

    <Fact>
    Public Sub ConfiguracionOptionCheckboxesWriteTheRegistry()
        Dim f = Abre(New Configuracion())
        f.chBoxChecarArchivos.Checked = True
        f.chkBoxActualizarIEPS.Checked = True
        Assert.Equal({"si", "si"}, {reg.GetKeyValue("timercheck"), reg.GetKeyValue("actualizarieps")})
        f.chBoxChecarArchivos.Checked = False
        f.chkBoxActualizarIEPS.Checked = False
        Assert.Equal({Nothing, Nothing}, {reg.GetKeyValue("timercheck"), reg.GetKeyValue("actualizarieps")})
    End Sub

    ''' <summary>The password evdeno opens the hidden tab; its insert stores a manual delivery, and the next one
    ''' goes into a row of its own.</summary>
    <Fact>
    Public Sub ConfiguracionHiddenTabInsertsManualDeliveries()
        Dim f = Abre(New Configuracion())
        f.PasswdTextBox.Text = "evdeno"
        Assert.Contains(f.TabPage3, f.TabControl1.TabPages.Cast(Of TabPage))
        ' Opening the tab creates the handle of FechaLlegadaDateTimePicker, whose binding reads the new row's date.
        Dim errores As New List(Of Exception)
        Dim guarda As Threading.ThreadExceptionEventHandler = Sub(o, e) errores.Add(e.Exception)
        AddHandler Application.ThreadException, guarda
        f.TabControl1.SelectedTab = f.TabPage3
        RemoveHandler Application.ThreadException, guarda
        Assert.Empty(errores)
        Try
            For Each d In {New With {.Tanque = "4", .Inicial = "1000", .Final = "3500.5", .Fecha = #3/12/2026 8:15:00 AM#},
                           New With {.Tanque = "5", .Inicial = "200", .Final = "900", .Fecha = #3/13/2026 9:30:00 AM#}}
                Escribe(f.NoTanqueTextBox, d.Tanque)
                Escribe(f.ClaveProductoTextBox, "32011")
                Escribe(f.VolumenInicialTextBox, d.Inicial)
                Escribe(f.VolumenFinalTextBox, d.Final)
                Escribe(f.TemperaturaTextBox, "21.5")
                f.FechaLlegadaDateTimePicker.Value = d.Fecha
                Assert.Equal({"La captura manual se realizo con éxito"}, Llama(f, "InsertDescargaButton_Click"))
            Next
            Assert.Equal("04|32011|1000.000|2500.500|21.500|2026-03-12 08:15:00 05|32011|200.000|700.000|21.500|2026-03-13 09:30:00",
                         Consulta("SELECT STRING_AGG(NoTanque || '|' || ClaveProducto || '|' || VolumenInicial || '|' || VolumenRecepcion || '|' || Temperatura || '|' || FechaLlegada, ' ' ORDER BY NoTanque) FROM RecepcionEnTanque WHERE NoTanque IN ('04', '05')"))
        Finally
            Consulta("DELETE FROM RecepcionEnTanque WHERE NoTanque IN ('04', '05')")
        End Try
    End Sub

    ''' <summary>The purge deletes the volumetric files older than three months from the reports folder.</summary>
    <Fact>
    Public Sub ConfiguracionPurgesOldFiles()
        Dim reportes = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "purga" & Guid.NewGuid().ToString("N"))).FullName
        Dim viejo = Path.Combine(reportes, "viejo.zip"), nuevo = Path.Combine(reportes, "nuevo.zip")
        File.WriteAllText(viejo, "")
        File.WriteAllText(nuevo, "")
        File.SetLastWriteTime(viejo, Now.AddMonths(-4))
        Consulta("UPDATE volOpciones SET RutaReportes = ?", reportes)
        Try
            Assert.Equal({"Depuración Finalizada"}, Llama(Abre(New Configuracion()), "DepArchivosButton_Click"))
            Assert.Equal({nuevo}, Directory.GetFiles(reportes))
        Finally
            Directory.Delete(reportes, True)
        End Try
    End Sub

    ''' <summary>Button4 asks for its code and a date, then writes that day's summary (GeneraDiff).</summary>
    <Fact>
    Public Sub ConfiguracionGeneraDiffWritesTheDaySummary()
        Consulta("INSERT INTO Existencias (NoTanque, VolumenDisponible, ArchivoGenerado) VALUES ('01', 10000, '2025-07-13 23:59:59'), ('01', 9000, '2025-07-14 23:59:59')")
        Try
            Assert.Empty(Llama(Abre(New Configuracion()), "Button4_Click", "9078", "2025-07-14"))
            Assert.Equal("10000|9000", Consulta("SELECT Inicial || '|' || FinalFisico FROM sysResumen WHERE Fecha = '2025-07-14'"))
        Finally
            Consulta("DELETE FROM Existencias WHERE ArchivoGenerado BETWEEN '2025-07-13' AND '2025-07-15'")
            Consulta("DELETE FROM sysResumen WHERE Fecha = '2025-07-14'")
        End Try
    End Sub

    ''' <summary>The update button downloads actualizador.exe through the HTTP stand-in (http_proxy) and runs it.</summary>
    <Fact>
    Public Sub ConfiguracionDownloadsTheUpdate()
        Try
            Assert.Empty(Llama(Abre(New Configuracion()), "btnActualizar_Click"))
            Assert.True(New FileInfo("actualizador.exe").Length > 0)
            Dim espera As Integer = 0
            While Not File.Exists("actualizado.txt") AndAlso espera < 100
                Threading.Thread.Sleep(100)
                espera += 1
            End While
            Assert.True(File.Exists("actualizado.txt"), "the downloaded installer ran")
        Finally
            File.Delete("actualizador.exe")
            File.Delete("actualizado.txt")
        End Try
    End Sub

    <Fact>
    Public Sub FormTanquesListsEditsAndSavesTheTanks()
        Consulta("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (94, 1, 500, 20000)")
        reg.SetKeyValue("GenerarTQS", "")
        Try
            Dim f = Abre(New FormTanques())
            Assert.Equal({"Magna", "Premium", "Diesel"}, f.ProductoComboBox.Items.Cast(Of KeyValuePair(Of Short, String)).Select(Function(p) p.Value))
            f.TanquesBindingSource.Position = f.TanquesBindingSource.Find("Numero", 94)
            Assert.Equal("Magna", f.ProductoComboBox.Text)
            Escribe(f.CapacidadTextBox, "32000")
            Escribe(f.ProductoComboBox, 3S)
            Assert.Equal({"Los cambios fueron guardados con éxito"}, Llama(f, "TanquesBindingNavigatorSaveItem_Click"))
            Assert.Equal("3|32000.000", Consulta("SELECT Producto || '|' || Capacidad FROM Tanques WHERE Numero = 94"))
            Assert.Equal("1", reg.GetKeyValue("GenerarTQS"))
        Finally
            Consulta("DELETE FROM Tanques WHERE Numero = 94")
        End Try
    End Sub

    ''' <summary>The navigator's Add button shows the row it added: the tank typed in is stored as a new tank,
    ''' and the tank shown before is unchanged.</summary>
    <Fact>
    Public Sub FormTanquesAddButtonStoresANewTank()
        Consulta("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (94, 1, 500, 20000)")
        Try
            Dim f = Abre(New FormTanques())
            f.TanquesBindingSource.Position = f.TanquesBindingSource.Find("Numero", 94)
            f.BindingNavigatorAddNewItem.PerformClick()
            Escribe(f.NumeroTextBox, "95")
            Escribe(f.ProductoComboBox, 2S)
            Escribe(f.FondajeTextBox, "450")
            Escribe(f.CapacidadTextBox, "15000")
            Assert.Equal({"Los cambios fueron guardados con éxito"}, Llama(f, "TanquesBindingNavigatorSaveItem_Click"))
            Assert.Equal("94|1|20000.000 95|2|15000.000", Consulta("SELECT STRING_AGG(Numero || '|' || Producto || '|' || Capacidad, ' ' ORDER BY Numero) FROM Tanques WHERE Numero IN (94, 95)"))
        Finally
            Consulta("DELETE FROM Tanques WHERE Numero IN (94, 95)")
        End Try
    End Sub

    ''' <summary>A save that the database can't take (it is unreachable) shows the error and leaves GenerarTQS unset.</summary>
    <Fact>
    Public Sub FormTanquesReportsAFailedSave()
        reg.SetKeyValue("GenerarTQS", "")
        Dim f = Abre(New FormTanques())
        f.TanquesTableAdapter.Connection.ConnectionString = "Dsn=NOEXISTE"
        f.PS2DataSet.Tanques.AddTanquesRow(96, 1, 500, 20000)
        Assert.DoesNotContain("guardados", Llama(f, "TanquesBindingNavigatorSaveItem_Click").Single())
        Assert.Equal("", reg.GetKeyValue("GenerarTQS"))
    End Sub

    ''' <summary>A wrong key shows "Licencia Incorrecta" and leaves the dialog open; Cancel refuses the start.</summary>
    <Fact>
    Public Sub FormLicenciaRefusesAWrongKey()
        Dim lic As New FormLicencia(), valida As Boolean, abierta As Boolean
        formas.Add(lic)
        Respondiendo(Sub() valida = lic.Validar(), Nothing,
                     Sub(f)
                         lic.LicenciaTextBox.Text = "NOVALIDA"
                         lic.AceptarButton.PerformClick()
                         abierta = lic.Visible AndAlso lic.LicIncorrectaLabel.Visible
                         lic.CancelarButton.PerformClick()
                     End Sub)
        reg.SetKeyValue("licenciateltan", "") ' as the dialog leaves it when no key was ever typed
        Assert.True(abierta)
        Assert.False(valida)
    End Sub
End Class

''' <summary>
''' Answers the modal windows that the forms' own code opens while a test runs it: a WinForms timer
''' on the test's thread ticks inside the modal loop. Mono's message box is closed and its text
''' kept; VB's InputBox (a plain Form) gets the next answer and is accepted; any other modal form is
''' handed to otro and its Name kept.
''' </summary>
Friend Module Modales
    Function Respondiendo(accion As Action, Optional respuestas As String() = Nothing, Optional otro As Action(Of Form) = Nothing) As List(Of String)
        Dim vistos As New List(Of String), cola As New Queue(Of String)(If(respuestas, {}))
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToArray()
                    Dim texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If texto IsNot Nothing Then
                        vistos.Add(texto.GetValue(f))
                        f.Close()
                    ElseIf f.GetType() Is GetType(Form) Then
                        f.Controls.OfType(Of TextBox)().First().Text = cola.Dequeue()
                        CType(f.AcceptButton, Button).PerformClick()
                    ElseIf otro IsNot Nothing Then
                        vistos.Add(f.Name)
                        otro(f)
                    End If
                Next
            End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Dispose()
        End Try
        Return vistos
    End Function
End Module

