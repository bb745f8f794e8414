Imports System.Data.Odbc

' Red reads ExistenciasTemp through cDAL (SQL Server stand-in); the forms read through DSN PS2 (ODBCINI).
Public Class DatabaseTests

    ''' <summary>
    ''' MedicionActual goes in as a ready "yyyyMMdd HH:mm:ss" string, so Sql's own DateTime
    ''' formatting does not apply. volumen fills VolumenUtil, while VolumenDisponible is always
    ''' 9000.
    ''' </summary>
    Private Shared Sub Lectura(tanque As String, medicion As Date, volumen As Double)
        Sql("insert into ExistenciasTemp (NoTanque, ClaveProducto, VolumenUtil, VolumenFondaje, VolumenAgua, VolumenDisponible, Temperatura, MedicionActual) values (?, '32011', ?, 500, 10, 9000, 21.5, ?)",
             tanque, volumen, medicion.ToString("yyyyMMdd HH:mm:ss"))
    End Sub

    <Fact>
    Public Sub RedReadsTheNewestFreshReading()
        ' Tanks 91 and 92 keep clear of tanks 1 to 3, which the other tests use.
        Sql("insert into Tanques (Numero, Producto, Fondaje, Capacidad) values (91, 1, 500, 20000), (92, 3, 500, 30000)")
        Try
            Lectura("91", Now.AddMinutes(-5), 1000)
            Lectura("91", Now, 1500)
            Lectura("92", Now.AddMinutes(-10), 2000)
            Dim red As New Protocols.Red()

            Dim t = red.InventoryReport("91")
            ' The 1500 of the newer reading, not 1000, so the newest MedicionActual wins.
            Assert.Equal(1500.0, t.VolumenTC)
            Assert.Equal("Magna", t.Nombre)
            Assert.Equal(20000.0, t.Capacidad)
            Assert.Equal("32011", t.ProductCode)
            Assert.True(red.IsAlive)
            ' Tank 92's only reading is ten minutes old, so it is not fresh; the failed read also
            ' leaves IsAlive False.
            Assert.Null(red.InventoryReport("92"))
            Assert.False(red.IsAlive)

            ' With no tank given, the report lists only tanks that have a fresh reading.
            Dim todos = red.InventoryReport()
            Assert.Contains(todos, Function(x) x.Numero = "91")
            Assert.DoesNotContain(todos, Function(x) x.Numero = "92")
        Finally
            ' Runs even when an assertion fails, so the rows do not reach other tests.
            Sql("delete from ExistenciasTemp where NoTanque in ('91', '92')")
            Sql("delete from Tanques where Numero in (91, 92)")
        End Try
    End Sub

    <Fact>
    Public Sub RecepcionEnTanqueReadsAsSeleccionDescargas()
        ' VolumenRecepcion goes in as the string "1234.567", and the database converts it.
        Sql("insert into RecepcionEnTanque (NoTanque, ClaveProducto, VolumenRecepcion, FechaLlegada) values ('01', '32012', ?, '20261214 06:30:00')", "1234.567")
        Try
            ' The query and reader calls of SeleccionDescargas.llenar_tabla.
            Dim cn As New OdbcConnection("Dsn=PS2;uid=ps2")
            Dim query = "SELECT foliounico,Fechallegada,NoTanque,ClaveProducto,VolumenRecepcion FROM RecepcionEnTanque WHERE Folio IS NULL ORDER BY FechaLlegada"
            cn.Open()
            Dim da = New Odbc.OdbcCommand(query, cn).ExecuteReader()
            Assert.True(da.Read())
            ' foliounico is filled by the database, as the insert gives none.
            Assert.True(da.GetDecimal(0) > 0)
            Assert.False(da.IsDBNull(1))
            Assert.Equal(New Date(2026, 12, 14, 6, 30, 0), da.GetDateTime(1))
            Assert.False(da.IsDBNull(2))
            Assert.Equal("01", da.GetString(2))
            Assert.False(da.IsDBNull(3))
            ' ClaveProducto is read as a decimal even though it was inserted as '32012'.
            Assert.Equal("32012", da.GetDecimal(3).ToString())
            Assert.False(da.IsDBNull(4))
            ' "#.##" rounds 1234.567 to two places: 1234.57.
            Assert.Equal("1234.57", Format(da.GetDecimal(4), "#.##").ToString())
            cn.Close()
        Finally
            Sql("delete from RecepcionEnTanque where FechaLlegada = '20261214 06:30:00'")
        End Try
    End Sub

End Class
