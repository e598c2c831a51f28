Imports System.Data
Imports System.Data.SqlServerCe

''' <summary>
''' Brings the local database up to the newest version listed in modDbUpgrade. Each step only adds
''' what is missing (a table, or a column of a table), so running it again changes nothing.
''' </summary>
Module mdlUpgrade
    ''' <summary>
    ''' Reads the stored version (none while the version table is absent or holds no row), then
    ''' applies, oldest first, each version above it and stores that version once its changes are
    ''' made. Errors are not caught here; CheckDatabaseVersion reports them.
    ''' </summary>
    Public Sub DoUpgradeDatabase(ByVal strConnectionString As String, ByVal udUpgrade As UpgradeDatabase)
        ' Versions compare as System.Version, so 1.0.19.0 comes after 1.0.4.0.
        Dim auvVersions() As UpgradeVersion = CType(udUpgrade.Versions.Clone, UpgradeVersion())
        Array.Sort(auvVersions, Function(a As UpgradeVersion, b As UpgradeVersion) a.VersionNumber.CompareTo(b.VersionNumber))

        Using conn As New SqlCeConnection(strConnectionString)
            conn.Open()
            Dim verCurrent As Version = GetDatabaseVersion(conn, udUpgrade)
            For Each uvVersion As UpgradeVersion In auvVersions
                If verCurrent Is Nothing OrElse uvVersion.VersionNumber > verCurrent Then
                    For Each uevEntry As UpgradeEntryVersion In uvVersion.Entries
                        uevEntry.Apply(conn)
                    Next
                    SetDatabaseVersion(conn, udUpgrade, uvVersion.VersionNumber)
                End If
            Next
            conn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Returns Nothing when no version is stored. Before the first version the version table does
    ''' not exist and the query fails; that is taken as no version. Should the query fail for
    ''' another reason, applying every version again is harmless, since each step only adds what
    ''' is missing.
    ''' </summary>
    Private Function GetDatabaseVersion(ByVal conn As SqlCeConnection, ByVal udUpgrade As UpgradeDatabase) As Version
        Dim objValue As Object
        Try
            Using cmd As New SqlCeCommand(udUpgrade.GetVersionSQL, conn)
                objValue = cmd.ExecuteScalar()
            End Using
        Catch ex As SqlCeException
            Return Nothing
        End Try

        If objValue Is Nothing OrElse IsDBNull(objValue) Then
            Return Nothing
        End If
        Return New Version(CStr(objValue))
    End Function

    ''' <summary>
    ''' Updates the stored version row. When no row was updated, the row is inserted instead.
    ''' </summary>
    Private Sub SetDatabaseVersion(ByVal conn As SqlCeConnection, ByVal udUpgrade As UpgradeDatabase, ByVal verVersion As Version)
        Dim intRows As Integer
        Using cmd As New SqlCeCommand(udUpgrade.SetVersionSQL, conn)
            cmd.Parameters.AddWithValue("@Value", verVersion.ToString)
            intRows = cmd.ExecuteNonQuery()
        End Using

        If intRows = 0 Then
            Using cmd As New SqlCeCommand(udUpgrade.InsertVersionSQL, conn)
                cmd.Parameters.AddWithValue("@Value", verVersion.ToString)
                cmd.ExecuteNonQuery()
            End Using
        End If
    End Sub

    Friend Function TableExists(ByVal conn As SqlCeConnection, ByVal strTable As String) As Boolean
        Using cmd As New SqlCeCommand("SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = @Table", conn)
            cmd.Parameters.AddWithValue("@Table", strTable)
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Friend Function ColumnExists(ByVal conn As SqlCeConnection, ByVal strTable As String, ByVal strColumn As String) As Boolean
        Using cmd As New SqlCeCommand("SELECT COUNT(*) FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = @Table AND COLUMN_NAME = @Column", conn)
            cmd.Parameters.AddWithValue("@Table", strTable)
            cmd.Parameters.AddWithValue("@Column", strColumn)
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Friend Sub ExecuteSQL(ByVal conn As SqlCeConnection, ByVal strSQL As String)
        Using cmd As New SqlCeCommand(strSQL, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module

''' <summary>
''' The whole upgrade: the SQL that reads, updates and inserts the stored version (the last two
''' take the version text as @Value) and the versions in order.
''' </summary>
Public Class UpgradeDatabase
    Friend ReadOnly GetVersionSQL As String
    Friend ReadOnly SetVersionSQL As String
    Friend ReadOnly InsertVersionSQL As String
    Friend ReadOnly Versions() As UpgradeVersion

    Public Sub New(ByVal strGetVersionSQL As String, ByVal strSetVersionSQL As String, ByVal strInsertVersionSQL As String, ByVal auvVersions() As UpgradeVersion)
        GetVersionSQL = strGetVersionSQL
        SetVersionSQL = strSetVersionSQL
        InsertVersionSQL = strInsertVersionSQL
        Versions = auvVersions
    End Sub
End Class

''' <summary>
''' One database version ("1.0.4.0") and the changes that bring the database to it.
''' </summary>
Public Class UpgradeVersion
    Friend ReadOnly VersionNumber As Version
    Friend ReadOnly Entries() As UpgradeEntryVersion

    Public Sub New(ByVal strVersion As String, ByVal auevEntries() As UpgradeEntryVersion)
        VersionNumber = New Version(strVersion)
        Entries = auevEntries
    End Sub
End Class

''' <summary>
''' One change within a version.
''' </summary>
Public MustInherit Class UpgradeEntryVersion
    Friend MustOverride Sub Apply(ByVal conn As SqlCeConnection)
End Class

''' <summary>
''' A table with the entries it must have. A missing table is created with all of them; an
''' existing table gets each entry it lacks.
''' </summary>
Public Class UpgradeTable
    Inherits UpgradeEntryVersion

    Private ReadOnly m_strName As String
    Private ReadOnly m_auetEntries() As UpgradeEntryTable

    Public Sub New(ByVal strName As String, ByVal auetEntries() As UpgradeEntryTable)
        m_strName = strName
        m_auetEntries = auetEntries
    End Sub

    Friend Overrides Sub Apply(ByVal conn As SqlCeConnection)
        If mdlUpgrade.TableExists(conn, m_strName) Then
            For Each uetEntry As UpgradeEntryTable In m_auetEntries
                uetEntry.Apply(conn, m_strName)
            Next
        Else
            Dim astrDefinitions(m_auetEntries.Length - 1) As String
            For i As Integer = 0 To m_auetEntries.Length - 1
                astrDefinitions(i) = m_auetEntries(i).Definition()
            Next
            mdlUpgrade.ExecuteSQL(conn, "CREATE TABLE [" & m_strName & "] (" & String.Join(", ", astrDefinitions) & ")")
        End If
    End Sub
End Class

''' <summary>
''' One part of a table's definition.
''' </summary>
Public MustInherit Class UpgradeEntryTable
    ''' <summary>
    ''' The text of this entry inside CREATE TABLE.
    ''' </summary>
    Friend MustOverride Function Definition() As String

    ''' <summary>
    ''' Adds this entry to an existing table when the table lacks it.
    ''' </summary>
    Friend MustOverride Sub Apply(ByVal conn As SqlCeConnection, ByVal strTable As String)
End Class

''' <summary>
''' A column: name, type, length (nvarchar(50) is NVarChar with size 50), maximum length, primary
''' key, NOT NULL, default (SQL text, Nothing for none) and UNIQUE. The maximum length is -1 (none)
''' in every field; a column's declared length is its size, so it adds nothing to the definition.
''' A column added to an existing table can be neither primary key nor unique, and NOT NULL needs a
''' default.
''' </summary>
Public Class UpgradeField
    Inherits UpgradeEntryTable

    Private ReadOnly m_strName As String
    Private ReadOnly m_sdtType As SqlDbType
    Private ReadOnly m_intSize As Integer
    Private ReadOnly m_blnPrimaryKey As Boolean
    Private ReadOnly m_blnNotNull As Boolean
    Private ReadOnly m_strDefault As String
    Private ReadOnly m_blnUnique As Boolean

    Public Sub New(ByVal strName As String, ByVal sdtType As SqlDbType, ByVal intSize As Integer, ByVal intMaxLength As Integer, _
                   ByVal blnPrimaryKey As Boolean, ByVal blnNotNull As Boolean, ByVal strDefault As String, ByVal blnUnique As Boolean)
        m_strName = strName
        m_sdtType = sdtType
        m_intSize = intSize
        m_blnPrimaryKey = blnPrimaryKey
        m_blnNotNull = blnNotNull
        m_strDefault = strDefault
        m_blnUnique = blnUnique
    End Sub

    Friend Overrides Function Definition() As String
        ' The type is written by its SqlDbType name, with the size for the types that take a length.
        Dim strDefinition As String = "[" & m_strName & "] " & m_sdtType.ToString.ToLower
        Select Case m_sdtType
            Case SqlDbType.NVarChar, SqlDbType.NChar, SqlDbType.VarBinary, SqlDbType.Binary
                strDefinition &= "(" & m_intSize & ")"
        End Select
        If m_blnPrimaryKey Then strDefinition &= " PRIMARY KEY"
        If m_blnNotNull Then strDefinition &= " NOT NULL"
        If m_strDefault IsNot Nothing Then strDefinition &= " DEFAULT " & m_strDefault
        If m_blnUnique Then strDefinition &= " UNIQUE"
        Return strDefinition
    End Function

    Friend Overrides Sub Apply(ByVal conn As SqlCeConnection, ByVal strTable As String)
        If Not mdlUpgrade.ColumnExists(conn, strTable, m_strName) Then
            mdlUpgrade.ExecuteSQL(conn, "ALTER TABLE [" & strTable & "] ADD " & Definition())
        End If
    End Sub
End Class
