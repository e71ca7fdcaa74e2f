' The keypad CalcKey1 as Main holds it, and CPLabel's modes, rounding and clears.
Public Class CalcKeyTests

    <Fact>
    Public Sub KeysSetValueAndTextBeforeRaisingChanged()
        Using form As SUISOKU.Main = MainTests.ShowMain()
            Dim keypad As CalcKey.CalcKey = MainTests.Find(Of CalcKey.CalcKey)(form, "CalcKey1")
            Dim seen As New List(Of String)
            ' The handler reads CalcKeyValue and CalcKeyText while the event fires, so both must
            ' already hold the pressed key: a digit gives its own value, C gives -1 and E gives
            ' -2.
            AddHandler keypad.CalcKeyChanged, Sub(sender, e) seen.Add(keypad.CalcKeyValue & " " & keypad.CalcKeyText)
            MainTests.Press(form, "Key7", "KeyC", "KeyE")
            Assert.Equal(New String() {"7 7", "-1 C", "-2 E"}, seen)
        End Using
    End Sub

    <Fact>
    Public Sub PressedImageShowsOnlyWhileMouseIsDown()
        Using form As SUISOKU.Main = MainTests.ShowMain()
            Dim key As PictureBox = MainTests.Find(Of PictureBox)(form, "Key5")
            Dim pressed As PictureBox = MainTests.Find(Of PictureBox)(form, "Key5R")
            ' Left button, one click, at point 5,5 with no wheel delta, and the same args serve
            ' for both mouse down and mouse up.
            Dim args As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            ' Key5R is a separate picture box that shows over Key5 only between mouse down and
            ' mouse up.
            MainTests.Raise(key, "OnMouseDown", args)
            Assert.True(pressed.Visible)
            MainTests.Raise(key, "OnMouseUp", args)
            Assert.False(pressed.Visible)
        End Using
    End Sub

End Class

Public Class CPLabelTests

    Private Shared Function Label(ByVal total As Long, ByVal big As Long, ByVal reg As Long) As CPLabel.CPLabel
        ' The object initializer only sets the counts, and Text keeps no rate until Calc runs.
        Return New CPLabel.CPLabel With {.TotalCnt = total, .BigCnt = big, .RegCnt = reg}
    End Function

    <Fact>
    Public Sub SideShowsBigRateAndBothCombinesRatesRoundedHalfToEven()
        ' 13/2 = 6.5 rounds to 6 and 13/3 to 4, so Both gives 6*4/10 = 2.4, not 13/5 = 2.6.
        Using cp As CPLabel.CPLabel = Label(13, 2, 3)
            cp.CalcMode = CPLabel.CPLabel.eCalcMode.Side
            cp.Calc()
            Assert.Equal("1/6", cp.Text)
            cp.CalcMode = CPLabel.CPLabel.eCalcMode.Both
            cp.Calc()
            ' Text shows only the whole part of the rate, so 2.4 appears as 1/2.
            Assert.Equal("1/2", cp.Text)
        End Using
    End Sub

    Private Shared Function Counts(ByVal cp As CPLabel.CPLabel) As Long()
        Return New Long() {cp.TotalCnt, cp.BigCnt, cp.RegCnt}
    End Function

    <Fact>
    Public Sub ClearsZeroTheirCountAndBlankTheText()
        Using cp As CPLabel.CPLabel = Label(1000, 10, 4)
            cp.Calc()
            ' Each single clear zeros just its own count and blanks Text, even though the
            ' remaining counts could still give a rate.
            cp.ClsTotalCnt()
            Assert.Equal(New Long() {0, 10, 4}, Counts(cp))
            Assert.Equal("", cp.Text)
            cp.TotalCnt = 1000
            cp.Calc()
            cp.ClsRegCnt()
            Assert.Equal(New Long() {1000, 10, 0}, Counts(cp))
            Assert.Equal("", cp.Text)
            cp.RegCnt = 4
            cp.Calc()
            cp.ClsBigCnt()
            Assert.Equal(New Long() {1000, 0, 4}, Counts(cp))
            Assert.Equal("", cp.Text)
            ' Calc while Big is zero keeps Text blank instead of showing a rate.
            cp.Calc()
            Assert.Equal("", cp.Text)
            cp.BigCnt = 10
            cp.Calc()
            cp.Cls()
            Assert.Equal(New Long() {0, 0, 0}, Counts(cp))
            Assert.Equal("", cp.Text)
        End Using
    End Sub

End Class
