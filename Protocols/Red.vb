' Supplies tank inventory from database tables instead of a device, through the same IProtocol
' members as the serial protocols. InventoryReport() lists the tanks from tanques joined with
' Productos in number order and calls the single-tank overload for each. That overload takes the
' newest ExistenciasTemp row for the tank and accepts it only if its MedicionActual is less than
' ten minutes old, adding name and capacity from tanques. HayDatos records whether the last tank
' read gave data and is what IsAlive reports. The delivery, clear, label and status members do no
' work.
Imports Classes
Imports Utilities

''' <summary>
''' clase para manejar el protocolo Red para eructar los datos que manden la red
''' </summary>
Public Class Red
    Implements IProtocol


    ''' <summary>
    ''' Overwritten by every single-tank read, so after InventoryReport() it reflects only the last
    ''' tank in number order; it stays unchanged when the tank-list query fails.
    ''' </summary>
    Dim HayDatos As Boolean = False
    Dim BufferIsReady As Boolean = False

    Private WithEvents rc As RemoteClient

    Public Sub New()

    End Sub


    ''' <summary>
    ''' Both clear overloads have empty bodies and return the Boolean default, False.
    ''' </summary>
    Public Function ClearDeliveryReports() As Boolean Implements IProtocol.ClearDeliveryReports
    End Function

    Public Function ClearDeliveryReports(numeroTanque As String) As Boolean Implements IProtocol.ClearDeliveryReports
    End Function

    Public Sub Close() Implements IProtocol.Close
    End Sub

    ''' <summary>
    ''' Deliveries and alarms are not read from the database; callers get Nothing, not an empty
    ''' list.
    ''' </summary>
    Public Function DeliveryReport() As List(Of DeliveryInfo) Implements IProtocol.DeliveryReport
        Return Nothing
    End Function

    Public Function DeliveryReport(numeroTanque As String) As DeliveryInfo Implements IProtocol.DeliveryReport
        Return Nothing
    End Function

    Public Function GetProductLabel(numeroTanque As String) As String Implements IProtocol.GetProductLabel
        Return ""
    End Function

    Public Function InventoryReport() As List(Of Tanque) Implements IProtocol.InventoryReport
        Dim x As New List(Of Tanque)

        Dim Rs As System.Data.DataTable = Nothing
        ' A tank whose reading is missing or stale comes back as Nothing and is left out, so the
        ' list can be shorter than the tank table; a failed query gives an empty list.
        If (cDAL.EjecutaQuery("select * from tanques INNER JOIN     Productos ON  tanques.producto = Productos.Clave order by tanques.Numero", Rs)) Then
            For Each R As DataRow In Rs.Rows
                Dim T As Tanque = Me.InventoryReport(R("Numero").ToString)

                If T Is Nothing Then
                    HayDatos = False
                Else
                    HayDatos = True
                    x.Add(T)
                End If
            Next
        End If
        Return x

    End Function

    Public Function InventoryReport(numeroTanque As String) As Tanque Implements IProtocol.InventoryReport

        Dim T As New Tanque
        Dim Rs As System.Data.DataTable = Nothing
        Dim Leyo As Boolean = False


        ' The tank number is padded to two characters for noTanque, so "3" becomes "03" while
        ' "123" keeps only "23"; quotes are doubled before the value goes into the SQL text.
        If (cDAL.EjecutaQuery("Select * from existenciasTEMP where secuencia = (Select max(Secuencia) from ExistenciasTemp where noTanque = '" & Right("00" & numeroTanque, 2).Replace("'", "''") & "') ", Rs)) Then

            If (Rs.Rows.Count > 0) Then
                Dim LecturaActual As DateTime = CDate(Rs.Rows(0)("MedicionActual"))
                Dim Rs2 As System.Data.DataTable = Nothing
                ' A reading ten minutes old or more counts as no data, so the tank returns Nothing
                ' and IsAlive turns False.
                If LecturaActual > Now.AddMinutes(-10) Then
                    With T
                        .ClaveProducto = Rs.Rows(0)("ClaveProducto").ToString
                        ' This lookup uses the numeric value, so "03" matches tanques.numero 3; if
                        ' it fails or finds no row, Nombre and Capacidad keep their defaults while
                        ' the stock fields are still filled.
                        If (cDAL.EjecutaQuery("select * from tanques INNER JOIN     Productos ON  tanques.producto = Productos.Clave where tanques.numero = " & Val(numeroTanque), Rs2)) Then
                            If Rs2.Rows.Count > 0 Then
                                .Nombre = Rs2.Rows(0)("Nombre").ToString
                                .Capacidad = CDbl(Rs2.Rows(0)("Capacidad").ToString)
                            End If
                        End If
                        .Numero = numeroTanque
                        .ProductCode = Rs.Rows(0)("ClaveProducto").ToString
                        ' CDbl throws on a non-numeric column and nothing here catches it, so the
                        ' exception reaches the caller.
                        .Temperatura = CDbl(Rs.Rows(0)("temperatura").ToString)
                        .VolumenAgua = CDbl(Rs.Rows(0)("VolumenAgua").ToString)
                        .VolumenDisponible = CDbl(Rs.Rows(0)("VolumenDisponible").ToString)
                        .VolumenFondaje = CDbl(Rs.Rows(0)("VolumenFondaje").ToString)
                        .VolumenTC = CDbl(Rs.Rows(0)("VolumenUtil").ToString)
                    End With
                    HayDatos = True
                    Return T
                Else
                    HayDatos = False
                    Return Nothing
                End If


            Else
                HayDatos = False
                Return Nothing

            End If

        Else
            HayDatos = False
            Return Nothing

        End If

    End Function

    Public ReadOnly Property IsAlive() As Boolean Implements IProtocol.IsAlive
        Get
            Return HayDatos
        End Get
    End Property

    Public Function TankStatusReport(numeroTanque As String) As List(Of TankAlarmType) Implements IProtocol.TankStatusReport
        Return Nothing
    End Function


End Class
