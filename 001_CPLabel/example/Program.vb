' Example for CPLabel: prints the rates for the Total, BIG and REG counts given on the command line.
Module Program

    Sub Main(ByVal args() As String)
        Using cp As New CPLabel.CPLabel
            cp.TotalCnt = CLng(args(0))
            cp.BigCnt = CLng(args(1))
            cp.RegCnt = CLng(args(2))
            cp.Calc()
            Console.WriteLine("Both: " & cp.Text)
            cp.CalcMode = CPLabel.CPLabel.eCalcMode.Side
            cp.Calc()
            Console.WriteLine("Side: " & cp.Text)
            cp.ClsRegCnt()
            cp.Calc()
            Console.WriteLine("Side after ClsRegCnt: " & cp.Text)
        End Using
    End Sub

End Module
