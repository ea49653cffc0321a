<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FlightIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SicaoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CraftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AirlineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoggerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New WindowsApplication1.DataSet1()
        Me.LoggerTableAdapter = New WindowsApplication1.DataSet1TableAdapters.LoggerTableAdapter()
        Me.FlightIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SicaoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SdateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EdateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StimeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtimeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CraftDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AirlineDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Day_Hours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Night_Hours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Hours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoggerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FlightIDDataGridViewTextBoxColumn1, Me.SicaoDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.SdateDataGridViewTextBoxColumn1, Me.EdateDataGridViewTextBoxColumn1, Me.StimeDataGridViewTextBoxColumn1, Me.EtimeDataGridViewTextBoxColumn1, Me.CraftDataGridViewTextBoxColumn1, Me.AirlineDataGridViewTextBoxColumn1, Me.InfoDataGridViewTextBoxColumn, Me.Day_Hours, Me.Night_Hours, Me.Total_Hours})
        Me.DataGridView1.DataSource = Me.LoggerBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(5, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(834, 209)
        Me.DataGridView1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(764, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(368, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Your Happy Little Flight Log:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Save All Changes"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(116, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Refresh"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FlightIDDataGridViewTextBoxColumn
        '
        Me.FlightIDDataGridViewTextBoxColumn.DataPropertyName = "Flight ID"
        Me.FlightIDDataGridViewTextBoxColumn.HeaderText = "Flight ID"
        Me.FlightIDDataGridViewTextBoxColumn.Name = "FlightIDDataGridViewTextBoxColumn"
        '
        'SicaoDataGridViewTextBoxColumn
        '
        Me.SicaoDataGridViewTextBoxColumn.DataPropertyName = "s_icao"
        Me.SicaoDataGridViewTextBoxColumn.HeaderText = "s_icao"
        Me.SicaoDataGridViewTextBoxColumn.Name = "SicaoDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "e_icao"
        Me.DataGridViewTextBoxColumn1.HeaderText = "e_icao"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'SdateDataGridViewTextBoxColumn
        '
        Me.SdateDataGridViewTextBoxColumn.DataPropertyName = "s_date"
        Me.SdateDataGridViewTextBoxColumn.HeaderText = "s_date"
        Me.SdateDataGridViewTextBoxColumn.Name = "SdateDataGridViewTextBoxColumn"
        '
        'EdateDataGridViewTextBoxColumn
        '
        Me.EdateDataGridViewTextBoxColumn.DataPropertyName = "e_date"
        Me.EdateDataGridViewTextBoxColumn.HeaderText = "e_date"
        Me.EdateDataGridViewTextBoxColumn.Name = "EdateDataGridViewTextBoxColumn"
        '
        'StimeDataGridViewTextBoxColumn
        '
        Me.StimeDataGridViewTextBoxColumn.DataPropertyName = "s_time"
        Me.StimeDataGridViewTextBoxColumn.HeaderText = "s_time"
        Me.StimeDataGridViewTextBoxColumn.Name = "StimeDataGridViewTextBoxColumn"
        '
        'EtimeDataGridViewTextBoxColumn
        '
        Me.EtimeDataGridViewTextBoxColumn.DataPropertyName = "e_time"
        Me.EtimeDataGridViewTextBoxColumn.HeaderText = "e_time"
        Me.EtimeDataGridViewTextBoxColumn.Name = "EtimeDataGridViewTextBoxColumn"
        '
        'CraftDataGridViewTextBoxColumn
        '
        Me.CraftDataGridViewTextBoxColumn.DataPropertyName = "craft"
        Me.CraftDataGridViewTextBoxColumn.HeaderText = "craft"
        Me.CraftDataGridViewTextBoxColumn.Name = "CraftDataGridViewTextBoxColumn"
        '
        'AirlineDataGridViewTextBoxColumn
        '
        Me.AirlineDataGridViewTextBoxColumn.DataPropertyName = "airline"
        Me.AirlineDataGridViewTextBoxColumn.HeaderText = "airline"
        Me.AirlineDataGridViewTextBoxColumn.Name = "AirlineDataGridViewTextBoxColumn"
        '
        'LoggerBindingSource
        '
        Me.LoggerBindingSource.DataMember = "Logger"
        Me.LoggerBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoggerTableAdapter
        '
        Me.LoggerTableAdapter.ClearBeforeFill = True
        '
        'FlightIDDataGridViewTextBoxColumn1
        '
        Me.FlightIDDataGridViewTextBoxColumn1.DataPropertyName = "Flight ID"
        Me.FlightIDDataGridViewTextBoxColumn1.HeaderText = "Flight ID"
        Me.FlightIDDataGridViewTextBoxColumn1.Name = "FlightIDDataGridViewTextBoxColumn1"
        '
        'SicaoDataGridViewTextBoxColumn1
        '
        Me.SicaoDataGridViewTextBoxColumn1.DataPropertyName = "s_icao"
        Me.SicaoDataGridViewTextBoxColumn1.HeaderText = "s_icao"
        Me.SicaoDataGridViewTextBoxColumn1.Name = "SicaoDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "e_icao"
        Me.DataGridViewTextBoxColumn2.HeaderText = "e_icao"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'SdateDataGridViewTextBoxColumn1
        '
        Me.SdateDataGridViewTextBoxColumn1.DataPropertyName = "s_date"
        Me.SdateDataGridViewTextBoxColumn1.HeaderText = "s_date"
        Me.SdateDataGridViewTextBoxColumn1.Name = "SdateDataGridViewTextBoxColumn1"
        '
        'EdateDataGridViewTextBoxColumn1
        '
        Me.EdateDataGridViewTextBoxColumn1.DataPropertyName = "e_date"
        Me.EdateDataGridViewTextBoxColumn1.HeaderText = "e_date"
        Me.EdateDataGridViewTextBoxColumn1.Name = "EdateDataGridViewTextBoxColumn1"
        '
        'StimeDataGridViewTextBoxColumn1
        '
        Me.StimeDataGridViewTextBoxColumn1.DataPropertyName = "s_time"
        Me.StimeDataGridViewTextBoxColumn1.HeaderText = "s_time"
        Me.StimeDataGridViewTextBoxColumn1.Name = "StimeDataGridViewTextBoxColumn1"
        '
        'EtimeDataGridViewTextBoxColumn1
        '
        Me.EtimeDataGridViewTextBoxColumn1.DataPropertyName = "e_time"
        Me.EtimeDataGridViewTextBoxColumn1.HeaderText = "e_time"
        Me.EtimeDataGridViewTextBoxColumn1.Name = "EtimeDataGridViewTextBoxColumn1"
        '
        'CraftDataGridViewTextBoxColumn1
        '
        Me.CraftDataGridViewTextBoxColumn1.DataPropertyName = "craft"
        Me.CraftDataGridViewTextBoxColumn1.HeaderText = "craft"
        Me.CraftDataGridViewTextBoxColumn1.Name = "CraftDataGridViewTextBoxColumn1"
        '
        'AirlineDataGridViewTextBoxColumn1
        '
        Me.AirlineDataGridViewTextBoxColumn1.DataPropertyName = "airline"
        Me.AirlineDataGridViewTextBoxColumn1.HeaderText = "airline"
        Me.AirlineDataGridViewTextBoxColumn1.Name = "AirlineDataGridViewTextBoxColumn1"
        '
        'InfoDataGridViewTextBoxColumn
        '
        Me.InfoDataGridViewTextBoxColumn.DataPropertyName = "info"
        Me.InfoDataGridViewTextBoxColumn.HeaderText = "info"
        Me.InfoDataGridViewTextBoxColumn.Name = "InfoDataGridViewTextBoxColumn"
        '
        'Day_Hours
        '
        Me.Day_Hours.DataPropertyName = "Day_Hours"
        Me.Day_Hours.HeaderText = "Day_Hours"
        Me.Day_Hours.Name = "Day_Hours"
        '
        'Night_Hours
        '
        Me.Night_Hours.DataPropertyName = "Night_Hours"
        Me.Night_Hours.HeaderText = "Night_Hours"
        Me.Night_Hours.Name = "Night_Hours"
        '
        'Total_Hours
        '
        Me.Total_Hours.DataPropertyName = "Total_Hours"
        Me.Total_Hours.HeaderText = "Total_Hours"
        Me.Total_Hours.Name = "Total_Hours"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 266)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Flight Log"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoggerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StartIcaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EicaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataSet1 As WindowsApplication1.DataSet1
    Friend WithEvents LoggerTableAdapter As WindowsApplication1.DataSet1TableAdapters.LoggerTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FlightIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SicaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CraftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AirlineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoggerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FlightIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SicaoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SdateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EdateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StimeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtimeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CraftDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AirlineDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InfoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Day_Hours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Night_Hours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Hours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
