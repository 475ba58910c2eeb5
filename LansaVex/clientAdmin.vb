Imports Microsoft.Win32
''' <summary>
''' Settings clean-up for the administrator's login screen (LoginAdmin).
''' </summary>
Public Module clientAdmin

    ''' <summary>
    ''' Deletes the program's settings key HKEY_CURRENT_USER\Software\LansaVex with all its sections,
    ''' the key regAccess writes. A missing key is no error.
    ''' </summary>
    Public Sub DeleteKey1()
        Registry.CurrentUser.DeleteSubKeyTree("Software\LansaVex", False)
    End Sub

End Module
