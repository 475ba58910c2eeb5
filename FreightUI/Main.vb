Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

Module Main

    Dim winfolder As String = Environment.SystemDirectory
    ''' <summary>
    ''' FMatter and FStream are module-wide, so SetSerialize and SetDeserialize share them, and each
    ''' call replaces them with a new formatter and stream.
    ''' </summary>
    Dim FMatter As BinaryFormatter = Nothing
    Dim FStream As FileStream = Nothing
    ''' <summary>
    ''' SetSerialize writes this object and SetDeserialize fills it. A missing or unreadable file
    ''' leaves it unchanged, because the exception is caught before the assignment.
    ''' </summary>
    Public ObjClass As ClsMailSettings = Nothing

    Public Get_SMPTServer As String = ""
    Public Get_PortIN As String = ""
    Public Get_PortOUT As String = ""
    Public Get_DisplayName As String = ""
    Public Get_EMail As String = ""
    Public Get_UserID As String = ""
    Public Get_Password As String = ""
    ''' <summary>
    ''' SSL starts on and stays on until SetMailSettings copies a saved value.
    ''' </summary>
    Public Get_SSLMode As Boolean = True

    ''' <summary>
    ''' Sets the Get_ values that the senders use from the settings the Email Settings screen saved
    ''' (EmailSettingsModule); with none saved they stay empty.
    ''' </summary>
    Public Sub SetMailSettings()
        Dim s As Dictionary(Of String, Object) = GetEmailSettings()
        If s.Count = 0 Then Exit Sub
        ' Keys are looked up by name. A dictionary lacking any of them throws
        ' KeyNotFoundException, which this method does not catch.
        Get_SMPTServer = s("smtp_server") : Get_PortOUT = s("smtp_port") : Get_SSLMode = s("smtp_ssl") : Get_PortIN = s("imap_port")
        Get_UserID = s("email_username") : Get_Password = s("email_password") : Get_EMail = s("emailaddress")
    End Sub

    Public Sub SetSerialize()
      
        Try
            Dim tstrg As String = Environment.SystemDirectory
            ' FileMode.Create replaces any earlier settings file. If the folder does not exist,
            ' the exception is swallowed and nothing is written.
            FStream = New FileStream(AppDir & "\2084\akm76.dll", FileMode.Create, FileAccess.Write)
            FMatter = New BinaryFormatter
            FMatter.Serialize(FStream, ObjClass)
            FStream.Close()
            FStream.Dispose()
        Catch ex As System.Exception
        End Try

    End Sub

    Public Sub SetDeserialize()

        Try

            Try

                FStream = New FileStream(AppDir & "\2084\akm76.dll", FileMode.Open, FileAccess.Read)
                ' The binder refuses every type but ClsMailSettings, so a file holding anything
                ' else throws and ObjClass keeps its old value.
                FMatter = New BinaryFormatter With {.Binder = New MailSettingsBinder}
                ObjClass = FMatter.Deserialize(FStream)
                FStream.Close()
                FStream.Dispose()
            Catch ex As System.Exception

            End Try

        Finally
            ' This runs after the inner catch too, so on success the stream is disposed a second
            ' time, which Dispose allows.
            If FStream IsNot Nothing Then FStream.Dispose()
        End Try
    End Sub

    ' The settings file holds only a ClsMailSettings (text and true/false values); any other type in it is refused.
    Private Class MailSettingsBinder
        Inherits System.Runtime.Serialization.SerializationBinder
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            ' Only the type name is compared and assemblyName is ignored, so any assembly name
            ' recorded in the file is accepted.
            If typeName = GetType(ClsMailSettings).FullName Then Return GetType(ClsMailSettings)
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

End Module

Public Class entry
End Class
