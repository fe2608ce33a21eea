Partial Public Class frmScenario1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents odbconBind1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents odbdaCustomersBind1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsCustomersBind11 As System.Data.DataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dgCustomers As System.Windows.Forms.DataGrid
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DsCustomersBind11 = New System.Data.DataSet()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.odbconBind1 = New System.Data.OleDb.OleDbConnection()
        Me.odbdaCustomersBind1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.dgCustomers = New System.Windows.Forms.DataGrid()
        CType(Me.DsCustomersBind11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsCustomersBind11
        '
        Me.DsCustomersBind11.DataSetName = "dsCustomersBind1"
        Me.DsCustomersBind11.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Location = New System.Drawing.Point(488, 160)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "&Close"
        '
        'odbdaCustomersBind1
        '
        Me.odbdaCustomersBind1.SelectCommand = Me.OleDbSelectCommand1
        Me.odbdaCustomersBind1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCustomers")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT fldAccountNumber, fldFirstName, fldLastName, fldAddress, fldCity, fldState" & _
        ", fldZipCode FROM tblCustomers ORDER BY fldLastName"
        Me.OleDbSelectCommand1.Connection = Me.odbconBind1
        '
        'dgCustomers
        '
        Me.dgCustomers.CaptionBackColor = System.Drawing.Color.LightBlue
        Me.dgCustomers.CaptionForeColor = System.Drawing.Color.Black
        Me.dgCustomers.CaptionText = "Customers"
        Me.dgCustomers.DataMember = "tblCustomers"
        Me.dgCustomers.DataSource = Me.DsCustomersBind11
        Me.dgCustomers.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgCustomers.Location = New System.Drawing.Point(8, 8)
        Me.dgCustomers.Name = "dgCustomers"
        Me.dgCustomers.Size = New System.Drawing.Size(568, 136)
        Me.dgCustomers.TabIndex = 0
        '
        'frmScenario1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 201)
        Me.Controls.Add(Me.dgCustomers)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmScenario1"
        Me.Text = "Complex Binding - Scenario 1"
        CType(Me.DsCustomersBind11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
