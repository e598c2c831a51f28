' Holds the application's configuration as public fields with built-in defaults and stores it as
' XML through XmlSerializer. The module field g_AppSettings is filled once by LoadSettings, which
' reads the file that SettingsFile resolves from g_AppSettingFileName in the executing assembly's
' directory. The SaveSettings overloads write either this instance or a given one, to that default
' file or to a caller's path. The default-path overloads pass errors on, and the path-taking ones
' ignore them. Both LoadSettings overloads fall back to a fresh default instance when the file is
' missing or cannot be read.
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization

Module MyAppSettingsModule
    ''' <summary>
    ''' LoadSettings catches every exception and then returns a new default instance, so a bad
    ''' settings file does not stop the module from initializing.
    ''' </summary>
    Friend g_AppSettings As clsSettings = clsSettings.LoadSettings()
End Module

''' <summary>
''' XmlSerializer builds the object through the implicit parameterless constructor, so the
''' initializers below run first and any element absent from an older file keeps its default.
''' </summary>
<Serializable()> _
Public Class clsSettings
    '----------------------------------------------------------------
    'This file will store the database file path.
    '----------------------------------------------------------------
    Public ConnectionString As String = "Data Source = \My Documents\Valtatia\Torbeno\Data.sdf"
    Public DatabaseDirectory As String = "\My Documents\Valtatia\Torbeno\"
    Public DatabaseFile As String = "\My Documents\Valtatia\Torbeno\Data.sdf"
    Public Device As String = "Intermec"
    Public NetSuiteAccount As String = "<NETSUITE_ACCOUNT_ID>"
    Public NetSuiteURL As String = "https://webservices.netsuite.com/services/NetSuitePort_2016_1"
    Public NetSuiteLoginRole As String = "1013"
    Public NetSuiteLoginEmail As String = "stock.user@example.com"
    Public NetSuiteLoginPass As String = "<NETSUITE_PASSWORD>"
    Public NetSuiteAdjInventotyStockOutAccID As String = "473"
    Public NetSuiteAdjInventotyStockInAccID As String = "473"
    Public StockTakeItemLineLimited As Integer = 10
    Public NetsuiteTranRetryLimited As Integer = 5
    Public AdminPassword As String = "92270088"
    Public SoftwareUpdateURL As String = "http://updates.example/cosu/Mobile/Valtatia.Torbeno.Setup.CAB"
    Public SoftwareUpdateDate As Date = Date.Parse("01/01/2000")

    Public Shared ReadOnly Property SettingsFile() As String
        Get
            Dim strAssemblyPath As String = ""
            Dim strFullPath As String = ""
            ' GetModules()(0) is the assembly's first module, and GetDirectoryName strips its file
            ' name, so a module at \Program Files\App\App.exe yields \Program Files\App.
            strAssemblyPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName)
            strFullPath = strAssemblyPath & "\" & g_AppSettingFileName
            Return strFullPath
        End Get
    End Property 'SettingsFile

    ''' <summary>
    ''' FileMode.Create truncates an existing file before writing. Errors are passed on to the
    ''' caller.
    ''' </summary>
    Public Sub SaveSettings()

        Try
            ' Creating the directory first keeps FileStream from failing on a missing folder.
            Dim finfo As New FileInfo(SettingsFile)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If

            ' serialize object to XML and save to the settings file:
            Dim ser As XmlSerializer
            Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Create)
                ser = New XmlSerializer(GetType(clsSettings))
                ser.Serialize(configFile, Me)
                configFile.Flush()
                configFile.Close()
            End Using
        Catch
            Throw
        End Try
    End Sub 'SaveSettings
    ''' <summary>
    ''' Shared form for writing a caller's instance, such as an edited copy, to the default file;
    ''' errors still reach the caller.
    ''' </summary>
    Public Shared Sub SaveSettings(ByVal objSettings As clsSettings)
        Try
            Dim finfo As New FileInfo(SettingsFile)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If
            ' serialize object to XML and save to the settings file:
            Dim ser As XmlSerializer
            Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Create)
                ser = New XmlSerializer(GetType(clsSettings))
                ser.Serialize(configFile, objSettings)
                configFile.Flush()
                configFile.Close()
            End Using
        Catch
            Throw
        End Try
    End Sub 'SaveSettings

    ''' <summary>
    ''' Writes this instance to a caller-chosen path; the empty Catch discards every error, so a
    ''' failed write gives the caller no sign.
    ''' </summary>
    Public Sub SaveSettings(ByVal strPath As String)
        Try
            Dim finfo As New FileInfo(strPath)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If
            ' serialize object to XML and save to the given file:
            Dim ser As XmlSerializer
            Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Create)

                ser = New XmlSerializer(GetType(clsSettings))
                ser.Serialize(configFile, Me)

                configFile.Flush()
                configFile.Close()
            End Using
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shared, path-taking form; like the instance path overload, it ignores all errors.
    ''' </summary>
    Public Shared Sub SaveSettings(ByVal objSettings As clsSettings, ByVal strPath As String)
        Try
            Dim finfo As New FileInfo(strPath)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If
            Dim ser As XmlSerializer
            Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Create)
                ser = New XmlSerializer(GetType(clsSettings))
                ser.Serialize(configFile, objSettings)

                configFile.Flush()
                configFile.Close()
            End Using
        Catch
        End Try
    End Sub 'SaveSettings


    ''' <summary>
    ''' Even a pure read creates the settings directory. A missing file or any failure, such as
    ''' malformed XML or a file that cannot be opened, returns new defaults without reporting it.
    ''' </summary>
    Public Shared Function LoadSettings() As clsSettings
        Try
            Dim finfo As New FileInfo(SettingsFile)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If
            If finfo.Exists Then
                ' This FileStream constructor asks for read and write access, so a file that
                ' allows only reading lands in the Catch and yields defaults.
                Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Open)
                    Dim ser As New XmlSerializer(GetType(clsSettings))
                    Dim objSettings As clsSettings = CType(ser.Deserialize(configFile), clsSettings)
                    configFile.Close()
                    Return objSettings
                End Using
            Else
                Return New clsSettings
            End If
        Catch ex As Exception

            Return New clsSettings
        End Try
    End Function

    ''' <summary>
    ''' Same as the parameterless form but for a caller's path, and it also creates that path's
    ''' directory.
    ''' </summary>
    Public Shared Function LoadSettings(ByVal strPath As String) As clsSettings
        Try
            Dim finfo As New FileInfo(strPath)
            If Not finfo.Directory.Exists Then
                finfo.Directory.Create()
            End If
            If finfo.Exists Then

                Using configFile As Stream = New FileStream(finfo.FullName, FileMode.Open)
                    Dim ser As New XmlSerializer(GetType(clsSettings))
                    Dim objSettings As clsSettings = CType(ser.Deserialize(configFile), clsSettings)
                    configFile.Close()
                    Return objSettings
                End Using
            Else
                Return New clsSettings
            End If
        Catch
            Return New clsSettings
        End Try
    End Function
    ''' <summary>
    ''' Builds the same assembly-directory path as SettingsFile for any file name, so "a.xml"
    ''' becomes "&lt;assembly folder&gt;\a.xml".
    ''' </summary>
    Private Function GetFilePath(ByVal strXmlFileName As String) As String
        Dim strAssemblyPath As String = ""
        Dim strFullPath As String = ""
        strAssemblyPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName)
        strFullPath = strAssemblyPath & "\" & strXmlFileName
        Return strFullPath
    End Function

End Class
