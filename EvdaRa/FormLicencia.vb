Imports PS2Dialog
Imports Microsoft.Win32
Imports Utilities

Public Class FormLicencia
    Dim reg As RegistryKey
    Dim ck As String
    Dim serialkey As String
    Dim keyRegistry As Utilities.Registry
    Dim key As String
    Dim validkey As String
    Private universe As List(Of String)


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetUniverse()

        ' Opens this current-user key for writing, creating it first if it is missing, so that the
        ' value read below always has a key to live in.
        reg = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet", True)
        If reg Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Internet")
            reg = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet", True)

        End If
        If reg.GetValue("Shell") Is Nothing Then
            ' The eight random bytes are written only once, when the value is absent, so the
            ' serial stays the same for this user on later runs.
            Dim r As New Random(Now.Second)
            Dim myKey(7) As Byte

            r.NextBytes(myKey)
            reg.SetValue("Shell", myKey, RegistryValueKind.Binary)
        End If
        Dim a As Byte() = reg.GetValue("Shell")
        For Each b In a
            ' Each byte becomes its octal digits, padded to at least two characters, e.g. byte 5
            ' gives "05" and byte 200 gives "310".
            Me.serialkey += Convert.ToString(b, 8).PadLeft(2, "0")
        Next
        Me.serialkey = serialkey.Substring(0, 6)
        keyRegistry = New Utilities.Registry("Software\VB and VBA Program Settings\PS2\Ini")
        key = keyRegistry.GetKeyValue("licenciateltan")
        ck = keyRegistry.GetKeyValue("ck")
        If key Is Nothing Then

            keyRegistry.SetKeyValue("licenciateltan", "")
            key = keyRegistry.GetKeyValue("licenciateltan")
        End If
        Dim sha1 = SHA1Class.HashString(Me.serialkey)

        ' Twenty characters from offset 10 of the hash string are read as ten hex pairs.
        sha1 = sha1.Substring(10, 20)
        For idx = 0 To sha1.Length - 1 Step 2

            ' Each pair indexes the 36-symbol universe modulo its size, e.g. "4F" is 79 and 79 Mod
            ' 36 = 7, giving "7", so the expected key has ten symbols.
            Me.validkey += universe(Convert.ToInt32(sha1(idx) & sha1(idx + 1), 16) Mod universe.Count)

        Next
        Me.SerialLabel.Text = Me.serialkey
        Me.LicenciaTextBox.Text = key

    End Sub
    ''' <summary>
    ''' Digits fill indexes 0-9 and A-Z fill 10-35; this order fixes which symbol each hash value
    ''' maps to.
    ''' </summary>
    Private Sub SetUniverse()
        universe = New List(Of String)
        For i = 0 To 9
            universe.Add(CStr(i))
        Next
        For i = Asc("A") To Asc("Z")
            universe.Add(Chr(i))
        Next

    End Sub

    Private Sub AceptarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AceptarButton.Click
        ' The typed text is stored before it is checked, so a rejected entry is still saved and
        ' shown next time.
        keyRegistry.SetKeyValue("licenciateltan", Me.LicenciaTextBox.Text)
        If Not Me.validkey.Equals(Me.LicenciaTextBox.Text.Trim) Then
            Me.LicIncorrectaLabel.Visible = True
            Return
        End If
        Me.LicIncorrectaLabel.Visible = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Function Validar() As Boolean
        ' Any stored "ck" value makes validation pass without comparing keys.
        If Not ck Is Nothing Then
            Return True
        End If
        If Me.validkey.Equals(Me.key.Trim) Then
            Return True
        Else
            ' A mismatch shows this form modally, and the result is OK only when the Accept
            ' handler found the typed key equal to the expected one.
            If Me.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    Private Sub DragPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
