Public Class ExpTests

    <Fact>
    Public Sub CostUpAndRefundDown()
        ' Each step x -> x+1 costs round((x+1)^(1.8932743^(1+x/400))): 0->1 is 1 and 1->2 is 4.
        Dim f As New frmEXP()
        f.Show()
        f.numPADes.Value = 2
        Assert.Equal("5", f.txtPACost.Text)
        f.numPACur.Value = 2
        f.numPADes.Value = 0
        Assert.Equal("-5", f.txtPACost.Text)
        f.Close()
    End Sub

End Class
