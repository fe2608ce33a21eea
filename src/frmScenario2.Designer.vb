Partial Public Class frmScenario2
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
    Friend WithEvents odbconBind2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents odbdaCustomersBind2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odbdaTransactionsBind2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsCustomersTransactionsBind21 As dsCustomersTransactionsBind2
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPromptTotalCredit As System.Windows.Forms.Label
    Friend WithEvents lblPromptTotalDebit As System.Windows.Forms.Label
    Friend WithEvents lblTotalCredit As System.Windows.Forms.Label
    Friend WithEvents lblTotalDebit As System.Windows.Forms.Label
    Friend WithEvents lblTransactions As System.Windows.Forms.Label
    Friend WithEvents lblPromptTransactions As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dgCustomers As System.Windows.Forms.DataGrid
    Friend WithEvents dgTransactions As System.Windows.Forms.DataGrid
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DsCustomersTransactionsBind21 = New Startup09.dsCustomersTransactionsBind2()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.odbconBind2 = New System.Data.OleDb.OleDbConnection()
        Me.odbdaCustomersBind2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.odbdaTransactionsBind2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.lblPromptTotalCredit = New System.Windows.Forms.Label()
        Me.lblPromptTotalDebit = New System.Windows.Forms.Label()
        Me.lblTotalCredit = New System.Windows.Forms.Label()
        Me.lblTotalDebit = New System.Windows.Forms.Label()
        Me.lblTransactions = New System.Windows.Forms.Label()
        Me.lblPromptTransactions = New System.Windows.Forms.Label()
        Me.dgCustomers = New System.Windows.Forms.DataGrid()
        Me.dgTransactions = New System.Windows.Forms.DataGrid()
        CType(Me.DsCustomersTransactionsBind21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsCustomersTransactionsBind21
        '
        Me.DsCustomersTransactionsBind21.DataSetName = "dsCustomersTransactionsBind2"
        Me.DsCustomersTransactionsBind21.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Location = New System.Drawing.Point(608, 272)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "&Close"
        '
        'odbconBind2
        '
        Me.odbconBind2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=D:\Books" & _
        "\VBOOPNet\VBOOP7.beta2\Chapter.09\Data\Bank.mdb;Mode=Share Deny None;Extended Pr" & _
        "operties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Data" & _
        "base Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet " & _
        "OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:Ne" & _
        "w Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt " & _
        "Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Wit" & _
        "hout Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'odbdaCustomersBind2
        '
        Me.odbdaCustomersBind2.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odbdaCustomersBind2.InsertCommand = Me.OleDbInsertCommand1
        Me.odbdaCustomersBind2.SelectCommand = Me.OleDbSelectCommand1
        Me.odbdaCustomersBind2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCustomers", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fldAccountNumber", "fldAccountNumber"), New System.Data.Common.DataColumnMapping("fldFirstName", "fldFirstName"), New System.Data.Common.DataColumnMapping("fldLastName", "fldLastName"), New System.Data.Common.DataColumnMapping("fldAddress", "fldAddress"), New System.Data.Common.DataColumnMapping("fldCity", "fldCity"), New System.Data.Common.DataColumnMapping("fldState", "fldState"), New System.Data.Common.DataColumnMapping("fldZipCode", "fldZipCode")})})
        Me.odbdaCustomersBind2.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM tblCustomers WHERE (fldAccountNumber = ?) AND (fldAddress = ? OR ? I" & _
        "S NULL AND fldAddress IS NULL) AND (fldCity = ? OR ? IS NULL AND fldCity IS NULL" & _
        ") AND (fldFirstName = ? OR ? IS NULL AND fldFirstName IS NULL) AND (fldLastName " & _
        "= ? OR ? IS NULL AND fldLastName IS NULL) AND (fldState = ? OR ? IS NULL AND fld" & _
        "State IS NULL) AND (fldZipCode = ? OR ? IS NULL AND fldZipCode IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.odbconBind2
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAddress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldFirstName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldLastName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldLastName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldState", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldState1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldZipCode", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldZipCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldZipCode1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldZipCode", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO tblCustomers(fldAccountNumber, fldFirstName, fldLastName, fldAddress," & _
        " fldCity, fldState, fldZipCode) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.odbconBind2
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, "fldFirstName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldLastName", System.Data.OleDb.OleDbType.VarWChar, 50, "fldLastName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAddress", System.Data.OleDb.OleDbType.VarWChar, 50, "fldAddress"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldCity", System.Data.OleDb.OleDbType.VarWChar, 50, "fldCity"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldState", System.Data.OleDb.OleDbType.VarWChar, 50, "fldState"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldZipCode", System.Data.OleDb.OleDbType.VarWChar, 50, "fldZipCode"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT fldAccountNumber, fldFirstName, fldLastName, fldAddress, fldCity, fldState" & _
        ", fldZipCode FROM tblCustomers ORDER BY fldLastName"
        Me.OleDbSelectCommand1.Connection = Me.odbconBind2
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE tblCustomers SET fldAccountNumber = ?, fldFirstName = ?, fldLastName = ?, " & _
        "fldAddress = ?, fldCity = ?, fldState = ?, fldZipCode = ? WHERE (fldAccountNumber" & _
        " = ?) AND (fldAddress = ? OR ? IS NULL AND fldAddress IS NULL) AND (fldCity = ? " & _
        "OR ? IS NULL AND fldCity IS NULL) AND (fldFirstName = ? OR ? IS NULL AND fldFirst" & _
        "Name IS NULL) AND (fldLastName = ? OR ? IS NULL AND fldLastName IS NULL) AND (fl" & _
        "dState = ? OR ? IS NULL AND fldState IS NULL) AND (fldZipCode = ? OR ? IS NULL AN" & _
        "D fldZipCode IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.odbconBind2
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, "fldFirstName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldLastName", System.Data.OleDb.OleDbType.VarWChar, 50, "fldLastName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAddress", System.Data.OleDb.OleDbType.VarWChar, 50, "fldAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldCity", System.Data.OleDb.OleDbType.VarWChar, 50, "fldCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldState", System.Data.OleDb.OleDbType.VarWChar, 50, "fldState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldZipCode", System.Data.OleDb.OleDbType.VarWChar, 50, "fldZipCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAddress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldFirstName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldLastName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldLastName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldState", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldState1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldZipCode", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldZipCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldZipCode1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldZipCode", System.Data.DataRowVersion.Original, Nothing))
        '
        'odbdaTransactionsBind2
        '
        Me.odbdaTransactionsBind2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odbdaTransactionsBind2.InsertCommand = Me.OleDbInsertCommand2
        Me.odbdaTransactionsBind2.SelectCommand = Me.OleDbSelectCommand2
        Me.odbdaTransactionsBind2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTransactions", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fldAccountNumber", "fldAccountNumber"), New System.Data.Common.DataColumnMapping("fldTransactionID", "fldTransactionID"), New System.Data.Common.DataColumnMapping("fldTransactionDate", "fldTransactionDate"), New System.Data.Common.DataColumnMapping("fldTransactionAmount", "fldTransactionAmount"), New System.Data.Common.DataColumnMapping("fldTransactionType", "fldTransactionType")})})
        Me.odbdaTransactionsBind2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM tblTransactions WHERE (fldTransactionID = ?) AND (fldTransactionAmoun" & _
        "t = ? OR ? IS NULL AND fldTransactionAmount IS NULL) AND (fldTransactionDate = ?" & _
        " OR ? IS NULL AND fldTransactionDate IS NULL) AND (fldTransactionType = ? OR ? I" & _
        "S NULL AND fldTransactionType IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.odbconBind2
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldTransactionID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionAmount", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionAmount1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionDate", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionDate1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionType", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionType", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionType1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO tblTransactions(fldAccountNumber, fldTransactionID, fldTransactionDat" & _
        "e, fldTransactionAmount, fldTransactionType) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.odbconBind2
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldTransactionID", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionDate", System.Data.OleDb.OleDbType.DBDate, 0, "fldTransactionDate"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionAmount", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionType", System.Data.OleDb.OleDbType.VarWChar, 50, "fldTransactionType"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT fldAccountNumber, fldTransactionID, fldTransactionDate, fldTransactionAmou" & _
        "nt, fldTransactionType FROM tblTransactions ORDER BY fldTransactionDate"
        Me.OleDbSelectCommand2.Connection = Me.odbconBind2
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE tblTransactions SET fldAccountNumber = ?, fldTransactionID = ?, fldTransact" & _
        "ionDate = ?, fldTransactionAmount = ?, fldTransactionType = ? WHERE (fldTransacti" & _
        "onID = ?) AND (fldTransactionAmount = ? OR ? IS NULL AND fldTransactionAmount IS" & _
        " NULL) AND (fldTransactionDate = ? OR ? IS NULL AND fldTransactionDate IS NULL) A" & _
        "ND (fldTransactionType = ? OR ? IS NULL AND fldTransactionType IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.odbconBind2
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldAccountNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldAccountNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldTransactionID", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionDate", System.Data.OleDb.OleDbType.DBDate, 0, "fldTransactionDate"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionAmount", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("fldTransactionType", System.Data.OleDb.OleDbType.VarWChar, 50, "fldTransactionType"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "fldTransactionID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionAmount", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionAmount1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "fldTransactionAmount", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionDate", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionDate1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionType", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionType", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fldTransactionType1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fldTransactionType", System.Data.DataRowVersion.Original, Nothing))
        '
        'lblPromptTotalCredit
        '
        Me.lblPromptTotalCredit.Location = New System.Drawing.Point(600, 192)
        Me.lblPromptTotalCredit.Name = "lblPromptTotalCredit"
        Me.lblPromptTotalCredit.Size = New System.Drawing.Size(88, 16)
        Me.lblPromptTotalCredit.TabIndex = 8
        Me.lblPromptTotalCredit.Text = "Total Credit:"
        '
        'lblPromptTotalDebit
        '
        Me.lblPromptTotalDebit.Location = New System.Drawing.Point(600, 144)
        Me.lblPromptTotalDebit.Name = "lblPromptTotalDebit"
        Me.lblPromptTotalDebit.Size = New System.Drawing.Size(88, 16)
        Me.lblPromptTotalDebit.TabIndex = 9
        Me.lblPromptTotalDebit.Text = "Total Debit:"
        '
        'lblTotalCredit
        '
        Me.lblTotalCredit.BackColor = System.Drawing.Color.White
        Me.lblTotalCredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalCredit.Location = New System.Drawing.Point(600, 208)
        Me.lblTotalCredit.Name = "lblTotalCredit"
        Me.lblTotalCredit.Size = New System.Drawing.Size(96, 20)
        Me.lblTotalCredit.TabIndex = 11
        Me.lblTotalCredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalDebit
        '
        Me.lblTotalDebit.BackColor = System.Drawing.Color.White
        Me.lblTotalDebit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalDebit.Location = New System.Drawing.Point(600, 160)
        Me.lblTotalDebit.Name = "lblTotalDebit"
        Me.lblTotalDebit.Size = New System.Drawing.Size(96, 20)
        Me.lblTotalDebit.TabIndex = 12
        Me.lblTotalDebit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions
        '
        Me.lblTransactions.BackColor = System.Drawing.Color.White
        Me.lblTransactions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTransactions.Location = New System.Drawing.Point(600, 112)
        Me.lblTransactions.Name = "lblTransactions"
        Me.lblTransactions.Size = New System.Drawing.Size(96, 20)
        Me.lblTransactions.TabIndex = 13
        Me.lblTransactions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPromptTransactions
        '
        Me.lblPromptTransactions.Location = New System.Drawing.Point(600, 96)
        Me.lblPromptTransactions.Name = "lblPromptTransactions"
        Me.lblPromptTransactions.Size = New System.Drawing.Size(72, 16)
        Me.lblPromptTransactions.TabIndex = 7
        Me.lblPromptTransactions.Text = "Transactions"
        '
        'dgCustomers
        '
        Me.dgCustomers.CaptionBackColor = System.Drawing.Color.LightBlue
        Me.dgCustomers.CaptionForeColor = System.Drawing.Color.Black
        Me.dgCustomers.CaptionText = "Customers"
        Me.dgCustomers.DataMember = "tblCustomers"
        Me.dgCustomers.DataSource = Me.DsCustomersTransactionsBind21
        Me.dgCustomers.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgCustomers.Location = New System.Drawing.Point(8, 8)
        Me.dgCustomers.Name = "dgCustomers"
        Me.dgCustomers.Size = New System.Drawing.Size(568, 136)
        Me.dgCustomers.TabIndex = 14
        '
        'dgTransactions
        '
        Me.dgTransactions.CaptionBackColor = System.Drawing.Color.LightBlue
        Me.dgTransactions.CaptionForeColor = System.Drawing.Color.Black
        Me.dgTransactions.CaptionText = "Transactions"
        Me.dgTransactions.DataMember = "tblCustomers.drtblCustomerstblTransactions"
        Me.dgTransactions.DataSource = Me.DsCustomersTransactionsBind21
        Me.dgTransactions.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgTransactions.Location = New System.Drawing.Point(8, 152)
        Me.dgTransactions.Name = "dgTransactions"
        Me.dgTransactions.Size = New System.Drawing.Size(416, 152)
        Me.dgTransactions.TabIndex = 15
        '
        'frmScenario2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(768, 333)
        Me.Controls.Add(Me.dgTransactions)
        Me.Controls.Add(Me.dgCustomers)
        Me.Controls.Add(Me.lblPromptTotalCredit)
        Me.Controls.Add(Me.lblPromptTotalDebit)
        Me.Controls.Add(Me.lblTotalCredit)
        Me.Controls.Add(Me.lblTotalDebit)
        Me.Controls.Add(Me.lblTransactions)
        Me.Controls.Add(Me.lblPromptTransactions)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmScenario2"
        Me.Text = "Complex Binding - Scenario 2"
        CType(Me.DsCustomersTransactionsBind21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
