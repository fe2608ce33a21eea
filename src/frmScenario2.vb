''' <summary>
''' Shows customers and the selected customer's transactions through the
''' drtblCustomerstblTransactions relation. The count and debit and credit labels are computed in
''' code, because grid binding does not produce them.
''' </summary>
Public Class frmScenario2

    ''' <summary>
    ''' The connection string must be set after InitializeComponent, which assigns a fixed path. Set
    ''' earlier, it is overwritten. The file is two folders above the startup path, so X\bin\Debug
    ''' reads X\Data09\Bank.mdb.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        '* Modify the connection string so that it points to the proper directory
        '* regardless of where the project is located in the file system.
        odbconBind2.ConnectionString = "Provider=" & _
            "Microsoft.Jet.OLEDB.4.0;Password=""" & _
            """;User ID=Admin;Data Source=" & _
            Application.StartupPath & _
            "\..\..\Data09\Bank.mdb;Mode=Share Deny None;" & _
            "Extended Properties="""";Jet OLEDB:System database="""";" & _
            "Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password=""""" & _
            ";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1" & _
            ";Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk " & _
            "Transactions=1;Jet OLEDB:New Database Password="""";" & _
            "Jet OLEDB:Create System Database=False;Jet OLEDB:" & _
            "Encrypt Database=False;Jet OLEDB:" & _
            "Don't Copy Locale on Compact=False;Jet OLEDB:Compact " & _
            "Without Replica Repair=False;Jet OLEDB:SFP=False"

        ' Fill the data sets
        odbdaCustomersBind2.Fill(DsCustomersTransactionsBind21)
        ' Both tables must be filled before the child rows are read below. Otherwise GetChildRows
        ' finds nothing and the totals show zero.
        odbdaTransactionsBind2.Fill(DsCustomersTransactionsBind21)

    End Sub

    ' ***********************************************************************************************
    ' Name:     frmScenario2_Load
    ' Purpose:  Initializes the form by setting the custom table style for each grid.
    '           Also, initiates a population of the child grid by processing a portion of the code
    '           normally associated with the dgCustomers_CurrentCellChanged procedure.
    ' Inputs:   Standard load information
    ' Returns:  Nothing
    Private Sub frmScenario2_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        ' Create the table styles that will be
        ' applied to each of the grids.
        Dim tsCustomers As DataGridTableStyle = New DataGridTableStyle
        Dim tsTransactions As DataGridTableStyle = New DataGridTableStyle
        ' The customer is the current row of the grid's binding, which stays right after a sort.
        ' This needs at least one customer, since with none there is no current row. An empty
        ' child array has an upper bound of -1, so the count shows 0.
        Dim sngTotalCredit As Single
        Dim sngTotalDebit As Single
        Dim i As Integer
        Dim drTransactions() As DataRow

        ' Set the properties of the table style object
        ' for the Customers table. The code also adds a new
        ' individual column style specifying the text of the 
        ' column header and its alignment in the grid.

        tsCustomers.AlternatingBackColor = Color.LightBlue
        tsCustomers.GridLineColor = Color.Silver
        tsCustomers.GridLineStyle = _
            DataGridLineStyle.Solid
        tsCustomers.SelectionForeColor = Color.Blue
        tsCustomers.SelectionBackColor = Color.Silver
        ' The style applies only while MappingName equals the table name. A mismatch leaves the
        ' grid in its default look.
        tsCustomers.MappingName = _
            DsCustomersTransactionsBind21.tblCustomers.TableName

        ' Insert the customizations in the Customers data grid.
        dgCustomers.TableStyles.Add(tsCustomers)
        ' Column styles exist only after the style is added to the bound grid, so these indexes
        ' must come after the Add. They follow the column order of the customers SELECT, so
        ' reordering that query moves these headers.
        tsCustomers.GridColumnStyles(0).HeaderText = _
            "Account"
        tsCustomers.GridColumnStyles(0).Alignment = _
            HorizontalAlignment.Right
        tsCustomers.GridColumnStyles(1).HeaderText = _
            "First Name"
        tsCustomers.GridColumnStyles(1).Alignment = _
            HorizontalAlignment.Left
        tsCustomers.GridColumnStyles(2).HeaderText = _
            "Last Name"
        tsCustomers.GridColumnStyles(2).Alignment = _
            HorizontalAlignment.Left
        tsCustomers.GridColumnStyles(3).HeaderText = _
            "Address"
        tsCustomers.GridColumnStyles(3).Alignment = _
            HorizontalAlignment.Left
        tsCustomers.GridColumnStyles(4).HeaderText = _
            "City"
        tsCustomers.GridColumnStyles(4).Alignment = _
            HorizontalAlignment.Left
        tsCustomers.GridColumnStyles(5).HeaderText = _
            "State"
        tsCustomers.GridColumnStyles(5).Alignment = _
            HorizontalAlignment.Left
        tsCustomers.GridColumnStyles(6).HeaderText = _
            "Zip Code"
        tsCustomers.GridColumnStyles(6).Alignment = _
            HorizontalAlignment.Left

        ' Set the properties of the table style object
        ' for the Transactions table. The code also adds a new
        ' individual column style specifying the text of the 
        ' column header and its alignment in the grid.
        tsTransactions.AlternatingBackColor = Color.LightBlue
        tsTransactions.GridLineColor = Color.Silver
        tsTransactions.GridLineStyle = _
            DataGridLineStyle.Solid
        tsTransactions.SelectionForeColor = Color.Blue
        tsTransactions.SelectionBackColor = Color.Silver
        ' The grid is bound through the relation, but its rows come from tblTransactions, so the
        ' style maps to that table's name.
        tsTransactions.MappingName = _
            DsCustomersTransactionsBind21.tblTransactions.TableName

        ' Insert the customizations in the Transaction data grid.
        dgTransactions.TableStyles.Add(tsTransactions)
        tsTransactions.GridColumnStyles(0).HeaderText = _
            "Account"
        tsTransactions.GridColumnStyles(0).Alignment = _
            HorizontalAlignment.Center
        tsTransactions.GridColumnStyles(1).HeaderText = _
            "ID Number"
        tsTransactions.GridColumnStyles(1).Alignment = _
            HorizontalAlignment.Right
        tsTransactions.GridColumnStyles(2).HeaderText = _
            "Date"
        tsTransactions.GridColumnStyles(2).Alignment = _
            HorizontalAlignment.Center
        tsTransactions.GridColumnStyles(3).HeaderText = _
            "Amount"
        tsTransactions.GridColumnStyles(3).Alignment = _
            HorizontalAlignment.Right
        tsTransactions.GridColumnStyles(4).HeaderText = _
            "Type"
        tsTransactions.GridColumnStyles(4).Alignment = _
            HorizontalAlignment.Center

        '*******************************************************************************
        ' Populate the summary totals at the bottom of the screen.

        ' Using the current row of the customers data grid,
        ' get transaction summary information from the child
        ' table T-SQL statement.
        drTransactions = CType(BindingContext(DsCustomersTransactionsBind21, "tblCustomers").Current, DataRowView).Row.GetChildRows _
            ("drtblCustomerstblTransactions")

        ' Refresh the current transactions count and totals based on the
        ' record pointer that is associated with the currently selected
        ' customer record.

        ' Display the transactions count.
        lblTransactions.Text = (drTransactions.GetUpperBound(0) + 1).ToString

        ' Loop through the number of rows that are returned from the child table.
        ' For each row, check the transaction type and debit or credit the correct
        ' summary field as appropriate.
        For i = 0 To drTransactions.GetUpperBound(0)

            ' The match is exact and case-sensitive. Any other type, including a null one (whose
            ' text is empty), is counted as a credit.
            If drTransactions(i).Item("fldTransactionType").ToString = "Debit" Then

                ' The amount column is Single, so the sums are Single too, with float rounding. A
                ' null amount makes Convert.ToSingle throw.
                sngTotalDebit += Convert.ToSingle(drTransactions(i).Item("fldTransactionAmount"))

            Else

                sngTotalCredit += Convert.ToSingle(drTransactions(i).Item("fldTransactionAmount"))

            End If

        Next

        ' Display the total amount of debits for the current record.
        lblTotalDebit.Text = sngTotalDebit.ToString

        ' Display the total amount of credits for the current record.
        lblTotalCredit.Text = sngTotalCredit.ToString

    End Sub

    ' ***********************************************************************************************
    ' Name:     btnClose_Click
    ' Purpose:  Closes the form.
    ' Inputs:   Standard click information
    ' Returns:  Nothing
    Private Sub btnClose_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ' ***********************************************************************************************
    ' Name:     dgCustomers_CurrentCellChanged
    ' Purpose:  This procedure performs additional processing that cannot be performed by the base
    '           complex binding code. As the user scrolls between records of the parent table
    '           the code in this procedure will scroll through the data rows associated with the 
    '           child table, tblTransactions, per the relationship that originally set for the two tables
    '           in the data set. Once the records are found, the summary labels in the lower right
    '           region of the form are refreshed.
    ' Inputs:   Standard change cell event information. Not relevant here as we're simply using the
    '           current cell changed event as a trigger to successively select the foreign keys
    '           for refreshing the totals fields.
    ' Returns:  Nothing
    Private Sub dgCustomers_CurrentCellChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles dgCustomers.CurrentCellChanged

        ' This runs on every cell move, including a move to another column of the same row, and
        ' rebuilds the totals each time. Its steps must stay in step with the copy in the Load
        ' handler.
        Dim drTransactions() As DataRow
        ' The totals are locals, so they restart at zero on each call instead of adding to the
        ' previous customer's sums.
        Dim sngTotalDebit As Single
        Dim sngTotalCredit As Single
        Dim i As Integer

        '*******************************************************************************
        ' Populate the summary totals at the bottom of the screen.

        ' Using the current row of the customers data grid,
        ' get transaction summary information from the child
        ' table T-SQL statement.
        drTransactions = CType(BindingContext(DsCustomersTransactionsBind21, "tblCustomers").Current, DataRowView).Row.GetChildRows _
            ("drtblCustomerstblTransactions")

        ' Refresh the current transactions count and totals based on the
        ' record pointer that is associated with the currently selected
        ' customer record.

        ' Display the transactions count.
        lblTransactions.Text = (drTransactions.GetUpperBound(0) + 1).ToString

        ' Loop through the number of rows that are returned from the child table.
        ' For each row, check the transaction type and debit or credit the correct
        ' summary field as appropriate.
        For i = 0 To drTransactions.GetUpperBound(0)

            ' The match is exact and case-sensitive. Any other type, including a null one, falls
            ' to the credit total.
            If drTransactions(i).Item("fldTransactionType").ToString = "Debit" Then

                ' A null amount makes Convert.ToSingle throw, so every transaction row needs an
                ' amount.
                sngTotalDebit += Convert.ToSingle(drTransactions(i).Item("fldTransactionAmount"))

            Else

                sngTotalCredit += Convert.ToSingle(drTransactions(i).Item("fldTransactionAmount"))

            End If

        Next

        ' Display the total amount of debits for the current record.
        lblTotalDebit.Text = sngTotalDebit.ToString

        ' Display the total amount of credits for the current record.
        lblTotalCredit.Text = sngTotalCredit.ToString

    End Sub

End Class
