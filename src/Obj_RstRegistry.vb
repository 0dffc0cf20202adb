''' <summary>
''' Keeps the application's connection and printer settings in a per-user key under
''' HKEY_CURRENT_USER\Software and mirrors most of them into the shared Class_RstGlobais fields.
''' Verifica only tests whether the application key exists. NovaBase and ActualizaBase both write
''' the full set of values to its v2.0 subkey and then refresh the globals. NovaBase also creates
''' the parent key and clears the stored company, and ActualizaBase does neither. Actualiza and
''' Consulta write or read one named value in the same v2.0 subkey.
''' </summary>
Public Class Obj_RstRegistry

    Public Sub Verifica(ByRef Exists As Boolean)
        ' Starts as False so the caller gets False when the key is absent, because OpenSubKey
        ' returns Nothing instead of throwing for a missing key.
        Exists = False
        Try
            ' Opens the parent key read-only, not the v2.0 subkey, so a parent key that holds no
            ' values still counts as existing.
            Dim chave As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\CybeZo\LorraViaZenvilor")
            If Not chave Is Nothing Then
                Exists = True
                chave.Close()
            End If
        Finally
            ' Runs whether or not OpenSubKey throws; there is no Catch, so any exception still
            ' reaches the caller.
            My.Computer.Registry.CurrentUser.Close()
        End Try
    End Sub

    Public Sub NovaBase(ByVal KeyServidorSQL As String, ByVal KeyEtiBD As String,
                        ByVal KeyBdRst As String, ByVal KeyEtiAnoSerie As String,
                        ByVal KeyEtiSis As String, ByVal KeySqlUser As String,
                        ByVal KeySqlPass As String, ByVal KeyCodRegCodipor As String,
                        ByVal KeyCodPaisEan As String, ByVal KeyCybeZoSis As String,
                        ByVal keyEtiUser As String, ByVal keyEtiPass As String,
                        ByVal KeyPrint As String)

        Dim oRegKey As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key if it already exists, so calling NovaBase again does not
        ' fail; the handle is only kept so it can be closed after the writes.
        oRegKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\CybeZo\LorraViaZenvilor")

        ' Registry.SetValue creates the v2.0 subkey if it is missing and stores each argument as a
        ' string value.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "ServidorSQL", KeyServidorSQL)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiBdados", KeyEtiBD)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "BdRst", KeyBdRst)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiAnoSerie", KeyEtiAnoSerie)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiSistema", KeyEtiSis)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "SqlUser", KeySqlUser)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "SqlPass", KeySqlPass)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CodigoRegistoCodipor", KeyCodRegCodipor)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CodigoPaisEAN", KeyCodPaisEan)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CybeZoSistema", KeyCybeZoSis)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiUser", keyEtiUser)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiPass", keyEtiPass)
        ' Empresa is reset to an empty string, so running NovaBase drops any company chosen
        ' earlier; ActualizaBase leaves this value untouched.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "Empresa", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "PrintDefault", KeyPrint)
        oRegKey.Close()

        ' The globals are set only after every registry write has returned, so if a SetValue
        ' throws, the in-memory settings keep their old values. EtiUser and EtiPass are stored in
        ' the registry but are not copied to any global.
        Class_RstGlobais.Server = KeyServidorSQL
        Class_RstGlobais.BdRst = KeyBdRst
        Class_RstGlobais.secçao = KeyEtiAnoSerie
        Class_RstGlobais.Sistema = KeyEtiSis
        Class_RstGlobais.usersql = KeySqlUser
        Class_RstGlobais.Pass = KeySqlPass
        Class_RstGlobais.CodRegCodipor = KeyCodRegCodipor
        Class_RstGlobais.CodPaisEAN = KeyCodPaisEan
        Class_RstGlobais.BDados = KeyEtiBD
        Class_RstGlobais.BDLog = KeyCybeZoSis
        Class_RstGlobais.Impressora = KeyPrint
    End Sub

    ''' <summary>
    ''' Writes the same thirteen passed values as NovaBase, but does not open the parent key first
    ''' and does not touch Empresa.
    ''' </summary>
    Public Sub ActualizaBase(ByVal KeyServidorSQL As String, ByVal KeyEtiBD As String,
                             ByVal KeyBdRst As String, ByVal KeyEtiAnoSerie As String,
                             ByVal KeyEtiSis As String, ByVal KeySqlUser As String,
                             ByVal KeySqlPass As String, ByVal KeyCodRegCodipor As String,
                             ByVal KeyCodPaisEan As String, ByVal KeyCybeZoSis As String,
                             ByVal keyEtiUser As String, ByVal keyEtiPass As String,
                             ByVal KeyPrint As String)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "ServidorSQL", KeyServidorSQL)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiBdados", KeyEtiBD)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "BdRst", KeyBdRst)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiAnoSerie", KeyEtiAnoSerie)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiSistema", KeyEtiSis)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "SqlUser", KeySqlUser)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "SqlPass", KeySqlPass)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CodigoRegistoCodipor", KeyCodRegCodipor)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CodigoPaisEAN", KeyCodPaisEan)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CybeZoSistema", KeyCybeZoSis)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiUser", keyEtiUser)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "EtiPass", keyEtiPass)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "PrintDefault", KeyPrint)

        ' Unlike NovaBase, this does not assign Class_RstGlobais.Impressora, so the new
        ' PrintDefault is written to the registry while the global printer keeps its previous
        ' value.
        Class_RstGlobais.Server = KeyServidorSQL
        Class_RstGlobais.BdRst = KeyBdRst
        Class_RstGlobais.secçao = KeyEtiAnoSerie
        Class_RstGlobais.Sistema = KeyEtiSis
        Class_RstGlobais.usersql = KeySqlUser
        Class_RstGlobais.Pass = KeySqlPass
        Class_RstGlobais.CodRegCodipor = KeyCodRegCodipor
        Class_RstGlobais.CodPaisEAN = KeyCodPaisEan
        Class_RstGlobais.BDados = KeyEtiBD
        Class_RstGlobais.BDLog = KeyCybeZoSis
    End Sub

    ''' <summary>
    ''' Writes one string value under the v2.0 subkey; Chave is the value name, for example
    ''' "Empresa".
    ''' </summary>
    Public Sub Actualiza(ByVal Chave As String, ByVal valor As String)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", Chave, valor)
    End Sub
    ''' <summary>
    ''' Reads one value from the v2.0 subkey. The incoming valor is passed as the default, so it
    ''' comes back unchanged when the value name is absent, and GetValue returns Nothing when the
    ''' v2.0 key itself does not exist.
    ''' </summary>
    Public Sub Consulta(ByRef Chave As String, ByRef valor As String)
        Dim valor_tmp As String
        valor_tmp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", Chave, valor)
        valor = valor_tmp
    End Sub

End Class
