''' <summary>
''' Shared global state: path strings, one-element arrays for subfolder names, history URLs and
''' cookies, and serializable records for file, URL and cookie details. The purchase routine opens a
''' product web page and then removes an alert entry from the machine's Run registry key. Each step
''' has its own Try with an empty Catch, so any failure is silently ignored.
''' </summary>
Module temporary
#Region "Declerations"
    Public temporary_folder, cookie_folder, history, favorites, aplication_data, username, exe_path, desktop As String 'file path
    ''' <summary>
    ''' An upper bound of 0 gives each of these arrays exactly one element.
    ''' </summary>
    Public subfolders(0) As String 'sub-folders names
    Public urls(0) As URL 'history saved pages
    Public cooki(0) As Cookies   'cookies cooki
    <Serializable()> Structure FileName 'file informataions
        Dim file_name, folder_name As String
        Dim access As DateTime
        Dim type As String
        Dim visit As Byte
    End Structure
    <Serializable()> Structure URL 'url informations from history file
        Dim url_name, user_name, keyWords As String
        ''' <summary>
        ''' Structure fields are not initialized, so this list stays Nothing until it is assigned.
        ''' </summary>
        Dim files As ArrayList
    End Structure
    <Serializable()> Structure Cookies 'file informataions
        Dim url, file_name, user_name, location As String
        Dim access As Date
    End Structure
#End Region
#Region "Purchase"
    Sub purchase()
        Try
            System.Diagnostics.Process.Start("http://www.cleanerproduct.example/delete-porn.html")
        Catch ex As Exception

        End Try
        Try
            Dim regKey As Microsoft.Win32.RegistryKey
            ' Opening this key under LocalMachine for writing needs administrator rights, and
            ' without them the call throws into the empty Catch.
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            ' Both deletions share one Try, so if removing the subkey tree throws, the value is
            ' never deleted.
            regKey.DeleteSubKeyTree("ccFullVersionAlert")
            regKey.DeleteValue("ccFullVersionAlert")
        Catch ex As Exception

        End Try
    End Sub
#End Region
End Module
