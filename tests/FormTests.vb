' Windows Forms under Mono wants one thread, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    ''' <summary>
    ''' Shows the form, as ShowDialog would, so that its grids bind and Load runs.
    ''' </summary>
    Private Shared Function Opened(Of T As {Form, New})() As T
        Dim frm As New T
        ' Show creates the handles and DoEvents pumps the queued messages before the test reads
        ' the form.
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' The order is count, debit total, then credit total, which is the order of the expected
    ''' arrays in the Scenario2 tests.
    ''' </summary>
    Private Shared Function Totals(ByVal frm As frmScenario2) As String()
        Return New String() {frm.lblTransactions.Text, frm.lblTotalDebit.Text, frm.lblTotalCredit.Text}
    End Function

    <Fact>
    Public Sub MainWindowButtonsOpenTheScenariosAndExitCloses()
        Dim frm As frmMain = Opened(Of frmMain)()
        Dim lstOpened As New List(Of String)
        ' Each scenario button blocks in its dialog while that dialog pumps messages, so this Idle
        ' handler records and closes the first visible form other than the main one. That lets
        ' PerformClick return, and Exit For stops the loop once Close has changed OpenForms.
        Dim hdlCloseDialog As EventHandler = _
            Sub(sender, e)
                For Each frmOpen As Form In Application.OpenForms
                    If frmOpen IsNot frm AndAlso frmOpen.Visible Then
                        lstOpened.Add(frmOpen.Text)
                        frmOpen.Close()
                        Exit For
                    End If
                Next
            End Sub

        AddHandler Application.Idle, hdlCloseDialog
        frm.btnScenario1.PerformClick()
        frm.btnScenario2.PerformClick()
        ' The handler is removed before Exit so that it cannot close anything else.
        RemoveHandler Application.Idle, hdlCloseDialog

        Assert.Equal(New String() {"Complex Binding - Scenario 1", "Complex Binding - Scenario 2"}, lstOpened)
        frm.btnExit.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Scenario1ShowsEveryCustomerByLastName()
        Using frm As frmScenario1 = Opened(Of frmScenario1)()
            Dim lstNames As New List(Of String)
            ' The CurrencyManager's list is the view the grid shows, so the names come back in its
            ' row order.
            For Each drvCustomer As DataRowView In CType(frm.BindingContext(frm.DsCustomersBind11, "tblCustomers"), CurrencyManager).List
                lstNames.Add(drvCustomer("fldLastName").ToString)
            Next
            Assert.Equal(New String() {"Adams", "Baker", "Cole"}, lstNames)
        End Using
    End Sub

    <Fact>
    Public Sub Scenario2TotalsFollowTheSelectedCustomer()
        Using frm As frmScenario2 = Opened(Of frmScenario2)()
            Assert.Equal(2, frm.dgTransactions.BindingContext(frm.dgTransactions.DataSource, frm.dgTransactions.DataMember).Count)
            Assert.Equal(New String() {"2", "75", "30"}, Totals(frm))

            ' Moving the customer row updates the labels, and the third customer has no
            ' transactions, so all three read 0.
            frm.dgCustomers.CurrentRowIndex = 1
            Assert.Equal(New String() {"2", "40.25", "100.5"}, Totals(frm))

            frm.dgCustomers.CurrentRowIndex = 2
            Assert.Equal(New String() {"0", "0", "0"}, Totals(frm))
        End Using
    End Sub

    <Fact>
    Public Sub Scenario2TotalsStayWithTheCustomerAfterASort()
        Using frm As frmScenario2 = Opened(Of frmScenario2)()
            ' After this sort by first name, row index 2 holds the customer that was first before.
            ' The totals 2/75/30 then show that the labels follow the row, not the index.
            CType(CType(frm.BindingContext(frm.DsCustomersTransactionsBind21, "tblCustomers"), CurrencyManager).List, DataView).Sort = "fldFirstName"
            frm.dgCustomers.CurrentRowIndex = 2
            Assert.Equal(New String() {"2", "75", "30"}, Totals(frm))
        End Using
    End Sub

End Class
