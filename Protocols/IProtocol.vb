' Declares the operations a tank device protocol offers: product labels, inventory, delivery and
' alarm reports, clearing deliveries, a liveness flag and closing. Most reports have an overload
' taking a tank number and one without.
Imports Classes

Public Interface IProtocol

    Function GetProductLabel(ByVal numeroTanque As String) As String

    Function InventoryReport(ByVal numeroTanque As String) As Tanque
    Function InventoryReport() As List(Of Tanque)
    Function DeliveryReport(ByVal numeroTanque As String) As DeliveryInfo
    Function DeliveryReport() As List(Of DeliveryInfo)
    Function ClearDeliveryReports() As Boolean
    Function ClearDeliveryReports(ByVal numeroTanque As String) As Boolean

    Function TankStatusReport(ByVal numeroTanque As String) As List(Of TankAlarmType)

    ReadOnly Property IsAlive() As Boolean

    Sub Close()

End Interface
