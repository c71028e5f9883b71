Imports Xunit

Namespace Global.Finance.Tests

' The finance screens of stock, statements, the bookkeeping export and the finance lists, opened from the
' main window's menu commands as the user opens them, against the SQL Server stand-in.
<Collection("program")>
Public Class StatementTests
    Implements IDisposable

    Private ReadOnly P As BRADENO.Tests.TheProgram

    ''' <summary>The texts of the message boxes that the screens showed, each answered with OK.</summary>
    Private ReadOnly Shown As New List(Of String)
    Private ReadOnly Watch As New Timer

    Public Sub New(ByVal p As BRADENO.Tests.TheProgram)
        Me.P = p
        Watch.Interval = 150
        AddHandler Watch.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                                           Shown.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.DialogResult = DialogResult.OK
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Stop()
        P.CloseChildren()
    End Sub

    Private Function Open(Of T As DataForm)(ByVal command As String) As T
        P.CloseChildren()
        P.Click(command)
        Dim f As T = P.Child(Of T)()
        Assert.NotNull(f)
        Return f
    End Function

    Private Shared Sub Press(ByVal f As DataForm, ByVal button As NavigatorButtons)
        BRADENO.Tests.TheProgram.Press(f, button)
    End Sub

    ''' <summary>The screen's control of that name (the designer's fields are Friend to the module).</summary>
    Private Shared Function C(ByVal f As Form, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub StockIsReceivedAndIssuedAndTheMovesAreListed()
        P.Scalar("INSERT INTO istStock (stock_TechId, stock_Name, stock_Price) VALUES (NULL, 'Utalvány', 500); UPDATE istStock SET stock_TechId = stock_UniId")
        Dim f As daldelorStockOwn = Open(Of daldelorStockOwn)("Stock_Command")
        For Each move As Integer() In {New Integer() {1, 5}, New Integer() {2, 2}}
            Press(f, NavigatorButtons.AddNewBTN)
            C(f, "n_stockmove_stockmovetype_id").SelectedValue = move(0)
            C(f, "stockmove_Amount").Focus()
            C(f, "stockmove_Amount").Value = move(1)
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
        Next
        Assert.Equal(3, CInt(P.Scalar("SELECT stockown_Amount FROM istStockOwn WHERE stockown_office_TechId = 1")))
        Assert.Equal(3, CInt(f.ParentTableCM.Current("stockown_Amount")))
        Assert.Empty(Shown)
        Dim list As daldelorStockMove = Open(Of daldelorStockMove)("StockMove_Command")
        Assert.Equal(2, list.ParentTableCM.Count)
        Assert.Equal(-2, CInt(P.Scalar("SELECT SUM(stockmove_Amount * stockmovetype_Sign) FROM istStockMove, istStockMoveType WHERE stockmovetype_UniId = stockmove_stockmovetype_UniId")) - 5)
    End Sub

End Class

End Namespace
