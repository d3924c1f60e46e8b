' The typed dataset of the CCSites database: the configuration row, and the table that names the
' interface file and the PHP file of each management software.
Partial Public Class CCSitesDataSet
    Inherits DataSet

    ''' <summary>
    ''' Both tables are created with the dataset and the properties are read-only, so the instances
    ''' that New adds to Tables are the ones callers get back.
    ''' </summary>
    Public ReadOnly Property Configuration As New ConfigurationDataTable()
    Public ReadOnly Property Management_Software_vs_PHP_File As New Management_Software_vs_PHP_FileDataTable()

    Public Sub New()
        Me.Tables.Add(Me.Configuration)
        Me.Tables.Add(Me.Management_Software_vs_PHP_File)
    End Sub

    Public Class ConfigurationDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Configuration")
            ' Columns.Add returns the new column, so ID is added and made the sole primary key in
            ' one step; the table then rejects a duplicate or null ID.
            Me.PrimaryKey = {Me.Columns.Add("ID", GetType(Integer))}
            Me.Columns.Add("RALRIRO Server", GetType(String))
            Me.Columns.Add("scan_delay", GetType(Integer))
            Me.Columns.Add("SiteLink PHP File", GetType(String))
        End Sub
    End Class

    Public Class Management_Software_vs_PHP_FileDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Management Software vs PHP File")
            ' The software name is the key, so a second row with the same name, or a row with no
            ' name, is rejected when added.
            Me.PrimaryKey = {Me.Columns.Add("Management Software", GetType(String))}
            Me.Columns.Add("Interface File", GetType(String))
            Me.Columns.Add("PHP File", GetType(String))
        End Sub
    End Class
End Class

Namespace CCSitesDataSetTableAdapters

    ' Reads one table of the CCSites database into its data table, and writes the data table's
    ' inserted, changed and deleted rows back by the table's primary key.
    Public MustInherit Class CCSitesTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Set once by the subclass constructor and bracketed in the SELECT, so names with spaces
        ''' such as Management Software vs PHP File still work.
        ''' </summary>
        Private ReadOnly tableName As String

        ''' <summary>
        ''' When False, Fill merges the rows it reads into those already held, matching them by
        ''' primary key, instead of replacing them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String)
            Me.tableName = tableName
        End Sub

        ''' <summary>
        ''' A new adapter is built on every call, so Fill and Update share no connection or command.
        ''' </summary>
        Private Function NewAdapter() As SqliteDataAdapter
            Dim adapter As New SqliteDataAdapter("SELECT * FROM [" & tableName & "]", My.Settings.CCSitesConnectionString)
            ' The builder attaches to the adapter and derives the INSERT, UPDATE and DELETE
            ' commands from the SELECT, which Update needs for changed rows.
            Dim builder As New SqliteCommandBuilder(adapter)
            Return adapter
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return NewAdapter().Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Writes each Added, Modified or Deleted row and returns how many were written.
            Return NewAdapter().Update(dataTable)
        End Function
    End Class

    Public Class ConfigurationTableAdapter
        Inherits CCSitesTableAdapter

        Public Sub New()
            MyBase.New("Configuration")
        End Sub
    End Class

    Public Class Management_Software_vs_PHP_FileTableAdapter
        Inherits CCSitesTableAdapter

        Public Sub New()
            MyBase.New("Management Software vs PHP File")
        End Sub
    End Class

    Public Class SitesTableAdapter
        Inherits System.ComponentModel.Component
    End Class

    ''' <summary>
    ''' Only holds adapters and options as properties; no method here calls them.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property ConfigurationTableAdapter As ConfigurationTableAdapter
        Public Property Management_Software_vs_PHP_FileTableAdapter As Management_Software_vs_PHP_FileTableAdapter
        Public Property SitesTableAdapter As SitesTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
