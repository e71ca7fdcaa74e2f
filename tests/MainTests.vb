' Jobs 1 to 5: the form Main with its keypad CalcKey1 and its rate label lblCp.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainTests

    ''' <summary>Shows a new Main, so that its Load handler runs, as the program's start does.</summary>
    Friend Shared Function ShowMain() As SUISOKU.Main
        Dim form As New SUISOKU.Main()
        form.Show()
        Return form
    End Function

    Friend Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks a key or radio button by its protected OnClick, as a mouse click ends.</summary>
    Friend Shared Sub Press(ByVal form As Form, ByVal ParamArray names() As String)
        For Each name As String In names
            Dim ctl As Control = Find(Of Control)(form, name)
            ctl.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ctl, New Object() {EventArgs.Empty})
        Next
    End Sub

    Private Shared Function Text(ByVal form As Form, ByVal name As String) As String
        Return Find(Of Control)(form, name).Text
    End Function

    <Fact>
    Public Sub KeypadEntryAndEnterShowCombinedRate()
        Using form As SUISOKU.Main = ShowMain()
            Press(form, "Key1", "Key0", "Key0", "Key0", "SelBig", "Key1", "Key0", "SelReg", "Key4", "KeyE")
            Assert.Equal("1000", Text(form, "TotalCnt"))
            Assert.Equal("10", Text(form, "BigCnt"))
            Assert.Equal("4", Text(form, "RegCnt"))
            Assert.Equal("1/71", Text(form, "lblCp"))
        End Using
    End Sub

End Class
