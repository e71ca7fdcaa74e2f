''' <summary>
''' Turns key events from CalcKey1 into edits of three counters (TotalCnt, BigCnt, RegCnt); the
''' SelTotal/SelBig choice picks the counter, with RegCnt as the fallback.
''' </summary>
Public Class Main

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyVer.Text = My.Resources.MyVersion
    End Sub

    Private Sub CalcKey1_CalcKeyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcKey1.CalcKeyChanged
        ' A value of -1 clears only the selected counter to "0", then calls lblCp.Cls.
        If CalcKey1.CalcKeyValue = -1 Then
            If SelTotal.Checked Then
                TotalCnt.Text = "0"
            ElseIf SelBig.Checked Then
                BigCnt.Text = "0"
            Else
                RegCnt.Text = "0"
            End If
            lblCp.Cls()
        ElseIf CalcKey1.CalcKeyValue = -2 Then
            lblCp.TotalCnt = CType(Val(TotalCnt.Text), Long)
            lblCp.BigCnt = CType(Val(BigCnt.Text), Long)
            lblCp.RegCnt = CType(Val(RegCnt.Text), Long)
            lblCp.Calc()
        Else
            If SelTotal.Checked Then
                ' The append is tested first: 1234 followed by 5 would give 12345, which is over
                ' 9999, so the digit is dropped.
                If Val(TotalCnt.Text & CalcKey1.CalcKeyText) > 9999 Then Return
                ' A lone "0" is replaced, so 0 then 7 shows 7, not 07.
                If TotalCnt.Text <> "0" Then
                    TotalCnt.Text = TotalCnt.Text & CalcKey1.CalcKeyText
                Else
                    TotalCnt.Text = CalcKey1.CalcKeyText
                End If
            ElseIf SelBig.Checked Then
                ' BigCnt is capped at 999 in the same way.
                If Val(BigCnt.Text & CalcKey1.CalcKeyText) > 999 Then Return
                If BigCnt.Text <> "0" Then
                    BigCnt.Text = BigCnt.Text & CalcKey1.CalcKeyText
                Else
                    BigCnt.Text = CalcKey1.CalcKeyText
                End If
            Else
                If Val(RegCnt.Text & CalcKey1.CalcKeyText) > 999 Then Return
                If RegCnt.Text <> "0" Then
                    RegCnt.Text = RegCnt.Text & CalcKey1.CalcKeyText
                Else
                    RegCnt.Text = CalcKey1.CalcKeyText
                End If
            End If
        End If 
    End Sub
End Class
