Imports Xunit

''' <summary>
''' Checks the grids opened by the main window's list buttons against transfers and recharges made
''' through the program, logging in before each test.
''' </summary>
Public Class ListWindowTests
    Inherits ProgramTest

    Public Sub New()
        Login(Mobile, Pin)
    End Sub

    ''' <summary>
    ''' Ravi starts at 0. The transfer moves 100 from 9000000001 (5000 to 4900) to Ravi (0 to 100),
    ''' and the revert moves 30 back (4900 to 4930, Ravi 100 to 70).
    ''' </summary>
    Private Shared Sub TransferToADownlineAndRevertPartOfIt()
        Register("Ravi", "9000000002")
        Transfer("9000000002", "100")
        Revert("9000000002", "30")
    End Sub

    <Fact>
    Public Sub CreditListShowsTheTransfersThatCreditedTheUser()
        TransferToADownlineAndRevertPartOfIt()
        Assert.Empty(Boxes(AddressOf ObjMDI.btnCreditList.PerformClick))
        Assert.Equal("Credit List", ObjDetail.Text)
        Dim shown As String() = Rows(ObjDetail.dgvdetail)
        Assert.Single(shown)
        ' Only the revert credited the user, so the single row holds 30, then the credit balances
        ' 4900 to 4930, then Ravi's debit balances 100 to 70.
        Assert.StartsWith("9000000001,Revert,Credit,30,9000000001,Ravi,4900,4930,100,70,", shown(0))
    End Sub

    <Fact>
    Public Sub DebitListShowsTheTransfersThatDebitedTheUser()
        TransferToADownlineAndRevertPartOfIt()
        Assert.Empty(Boxes(AddressOf ObjMDI.btnDebitList.PerformClick))
        Assert.Equal("Debit List", ObjDetail.Text)
        Dim shown As String() = Rows(ObjDetail.dgvdetail)
        Assert.Single(shown)
        Assert.StartsWith("9000000001,Transfer,Debit,100,Ravi,9000000001,0,100,5000,4900,", shown(0))
    End Sub

    <Fact>
    Public Sub LastTransactionsShowTheUsersRechargesNewestFirst()
        Recharge("9111111111", "Airtel", "10")
        ObjMDI.rbdth.Checked = True
        Recharge("9222222222", "TataSky", "20")
        Assert.Empty(Boxes(AddressOf ObjMDI.btnLast25.PerformClick))
        ' Rows come newest first. Cutting the length of the date format removes the time but
        ' leaves the comma before it, and the balances run 5000 to 4990 to 4970.
        Assert.Equal({"1002,9222222222,TataSky,DTH,20,Success,4990,4970,", "1001,9111111111,Airtel,Recharge,10,Success,5000,4990,"},
                     Rows(ObjLast.dgvdetail).Select(Function(row) row.Remove(row.Length - "yyyy-MM-dd HH:mm:ss".Length)))
        Assert.Equal("2 Records", ObjLast.lblcount.Text)
    End Sub
End Class
