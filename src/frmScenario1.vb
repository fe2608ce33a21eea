''' <summary>
''' Shows all the customers in one grid by complex binding.
''' </summary>
Public Class frmScenario1

    ''' <summary>
    ''' The connection string must be set after InitializeComponent, and the data set filled
    ''' before the grid's handle exists. The file is two folders above the startup path, so
    ''' X\bin\Debug reads X\Data09\Bank.mdb.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        odbconBind1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
            Application.StartupPath & "\..\..\Data09\Bank.mdb"

        ' Fill the data set
        odbdaCustomersBind1.Fill(DsCustomersBind11)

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

End Class
