Module Todo
    ' Shared state of the running program: the tanks read at start and the main form
    ' (SocksClient answers IR requests from formaPrincipal.Tanques).
    Public g_tanques As List(Of Classes.Tanque)
    Public formaPrincipal As MainWindow
End Module
