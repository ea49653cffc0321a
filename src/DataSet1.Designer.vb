Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1")> _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Private tableLogger As LoggerDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Logger() As LoggerDataTable
        Get
            Return Me.tableLogger
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.tableLogger = New LoggerDataTable
        MyBase.Tables.Add(Me.tableLogger)
    End Sub

    Partial Public Class LoggerDataTable
        Inherits Global.System.Data.DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Logger"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Dim columnFlight_ID As New Global.System.Data.DataColumn("Flight ID", GetType(Integer))
            columnFlight_ID.AutoIncrement = True
            MyBase.Columns.Add(columnFlight_ID)
            For Each name As String In New String() {"s_icao", "e_icao"}
                MyBase.Columns.Add(name, GetType(String))
            Next
            For Each name As String In New String() {"s_date", "e_date"}
                MyBase.Columns.Add(name, GetType(Date))
            Next
            For Each name As String In New String() {"s_time", "e_time", "craft", "airline", "info"}
                MyBase.Columns.Add(name, GetType(String))
            Next
            For Each name As String In New String() {"Day_Hours", "Night_Hours", "Total_Hours"}
                MyBase.Columns.Add(name, GetType(Double))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnFlight_ID}
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class LoggerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = Global.WindowsApplication1.My.MySettings.Default.db1ConnectionString
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM Logger", Me._connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            builder.QuotePrefix = "["
            builder.QuoteSuffix = "]"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function Fill(ByVal dataTable As DataSet1.LoggerDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function Update(ByVal dataTable As DataSet1.LoggerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
