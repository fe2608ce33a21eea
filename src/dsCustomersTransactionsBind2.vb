''' <summary>
''' The typed DataSet of frmScenario2: the customers, their transactions, and the relation
''' drtblCustomerstblTransactions between them by account number.
''' </summary>
Public Class dsCustomersTransactionsBind2
    Inherits DataSet

    ''' <summary>
    ''' The constructor adds both tables to this DataSet, and the tblCustomers and tblTransactions
    ''' properties return these same instances, so bindings and the relation all refer to one pair
    ''' of table objects.
    ''' </summary>
    Private ReadOnly m_tblCustomers As New DataTable("tblCustomers")
    Private ReadOnly m_tblTransactions As New DataTable("tblTransactions")

    Public Sub New()
        MyBase.New()

        m_tblCustomers.Columns.Add("fldAccountNumber", GetType(Integer))
        m_tblCustomers.Columns.Add("fldFirstName", GetType(String))
        m_tblCustomers.Columns.Add("fldLastName", GetType(String))
        m_tblCustomers.Columns.Add("fldAddress", GetType(String))
        m_tblCustomers.Columns.Add("fldCity", GetType(String))
        m_tblCustomers.Columns.Add("fldState", GetType(String))
        m_tblCustomers.Columns.Add("fldZipCode", GetType(String))

        m_tblTransactions.Columns.Add("fldAccountNumber", GetType(Integer))
        m_tblTransactions.Columns.Add("fldTransactionID", GetType(Integer))
        m_tblTransactions.Columns.Add("fldTransactionDate", GetType(Date))
        m_tblTransactions.Columns.Add("fldTransactionAmount", GetType(Single))
        m_tblTransactions.Columns.Add("fldTransactionType", GetType(String))

        ' The tables are added before Relations.Add because a relation's columns must belong to
        ' tables already in this DataSet.
        Tables.Add(m_tblCustomers)
        Tables.Add(m_tblTransactions)
        ' This overload also creates constraints: fldAccountNumber becomes unique in tblCustomers,
        ' and a transaction whose account number matches no customer row is rejected. It can do
        ' this because fldAccountNumber is Integer in both tables.
        Relations.Add("drtblCustomerstblTransactions", m_tblCustomers.Columns("fldAccountNumber"), _
            m_tblTransactions.Columns("fldAccountNumber"))
    End Sub

    Public ReadOnly Property tblCustomers() As DataTable
        Get
            Return m_tblCustomers
        End Get
    End Property

    Public ReadOnly Property tblTransactions() As DataTable
        Get
            Return m_tblTransactions
        End Get
    End Property

End Class
