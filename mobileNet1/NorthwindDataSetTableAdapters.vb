Namespace NorthwindDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data from the Categories table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CategoriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Defaults to False, so Fill keeps existing rows unless a caller turns this on.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Fill(ByVal dataTable As NorthwindDataSet.CategoriesDataTable) As Integer
            ' Clearing also discards unsaved rows; otherwise fetched rows are merged into the
            ' table by primary key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The database file is resolved against the application's base directory rather than
            ' the working directory, so Northwind.db must sit beside the executable.
            Dim dataSource As String = Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, "Northwind.db")
            Using connection As Global.Mono.Data.Sqlite.SqliteConnection = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & dataSource)
                ' Column names containing spaces need brackets. The adapter opens and closes the
                ' still-closed connection itself, and the connection is disposed after each call.
                Using adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT [Category ID], [Category Name], Description, Picture FROM Categories", connection)
                    ' Returns the number of rows added or refreshed, for example 8 for the full
                    ' Categories table.
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class
End Namespace

Namespace NorthwindDataSetUtil
    
    '''<summary>
    '''Tells a form whether it runs as a program or is hosted by a forms designer.
    '''</summary>
    Friend Class DesignerUtil
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function IsRunTime() As Boolean
            ' LicenseManager reports Runtime while the program runs and Designtime while a forms
            ' designer hosts the component.
            Return (Global.System.ComponentModel.LicenseManager.UsageMode = Global.System.ComponentModel.LicenseUsageMode.Runtime)
        End Function
    End Class
End Namespace
