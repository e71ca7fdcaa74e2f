' The form Main with its keypad CalcKey1 and its rate label lblCp.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared helpers here drive a shown Main through its controls by name, and CalcKeyTests reuses
''' ShowMain, Find, Raise and Press.
''' </summary>
Public Class MainTests

    ''' <summary>Shows a new Main, so that its Load handler runs, as the program's start does.</summary>
    Friend Shared Function ShowMain() As SUISOKU.Main
        Dim form As New SUISOKU.Main()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Searches nested containers such as tab pages too and takes the first match, so a missing
    ''' name throws an index error instead of returning Nothing.
    ''' </summary>
    Friend Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Calls a control's protected event method, such as OnClick or OnMouseDown, as the mouse does.</summary>
    Friend Shared Sub Raise(ByVal ctl As Control, ByVal method As String, ByVal e As EventArgs)
        ' The lookup is on Control itself with non-public instance flags because the On... methods
        ' are protected, and any exception they throw comes back wrapped by Invoke.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ctl, New Object() {e})
    End Sub

    ''' <summary>Clicks keys and radio buttons by their protected OnClick, as a mouse click ends.</summary>
    Friend Shared Sub Press(ByVal form As Form, ByVal ParamArray names() As String)
        For Each name As String In names
            Raise(Find(Of Control)(form, name), "OnClick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>
    ''' Digits go to Total until SelBig or SelReg picks another count, so this types Total 1000, Big
    ''' 10 and Reg 4, then presses Enter.
    ''' </summary>
    Private Shared ReadOnly Total1000Big10Reg4ThenE As String() = {"Key1", "Key0", "Key0", "Key0", "SelBig", "Key1", "Key0", "SelReg", "Key4", "KeyE"}

    Private Shared Function Text(ByVal form As Form, ByVal name As String) As String
        Return Find(Of Control)(form, name).Text
    End Function

    Private Shared Function Counts(ByVal form As Form) As String()
        Return New String() {Text(form, "TotalCnt"), Text(form, "BigCnt"), Text(form, "RegCnt")}
    End Function

    <Fact>
    Public Sub StartOpensMainOnBigRegTab()
        ' Builds the application object and runs its protected OnCreateMainForm, which fills
        ' MainForm as startup does, without starting a message loop.
        Dim app As Object = Activator.CreateInstance(GetType(SUISOKU.Main).Assembly.GetType("SUISOKU.My.MyApplication"))
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Using form As Form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
            Assert.IsType(Of SUISOKU.Main)(form)
            form.Show()
            Assert.Equal("BIG REG", Find(Of TabControl)(form, "TabControl1").SelectedTab.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadEntryAndEnterShowCombinedRate()
        Using form As SUISOKU.Main = ShowMain()
            Press(form, Total1000Big10Reg4ThenE)
            Assert.Equal(New String() {"1000", "10", "4"}, Counts(form))
            ' The two rates are 1000/10 = 100 and 1000/4 = 250, combined as 100*250/(100+250) ≈
            ' 71.4, which shows as 1/71.
            Assert.Equal("1/71", Text(form, "lblCp"))
        End Using
    End Sub

    <Fact>
    Public Sub GuardsStopKeysAtTheLimits()
        Using form As SUISOKU.Main = ShowMain()
            ' Total takes at most four digits and Big and Reg take three each, so the last 1 in
            ' each run is dropped.
            Press(form, "Key9", "Key9", "Key9", "Key9", "Key1")
            Press(form, "SelBig", "Key9", "Key9", "Key9", "Key1")
            Press(form, "SelReg", "Key9", "Key9", "Key9", "Key1")
            Assert.Equal(New String() {"9999", "999", "999"}, Counts(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesOnlyCheckedCountAndEnterStaysBlankWithoutBonus()
        Using form As SUISOKU.Main = ShowMain()
            Press(form, Total1000Big10Reg4ThenE)
            Press(form, "SelBig", "KeyC")
            Assert.Equal(New String() {"1000", "0", "4"}, Counts(form))
            ' With Big at zero the label blanks at once, and pressing Enter again leaves it blank
            ' while Big stays zero.
            Assert.Equal("", Text(form, "lblCp"))
            Press(form, "KeyE")
            Assert.Equal("", Text(form, "lblCp"))
        End Using
    End Sub

    <Fact>
    Public Sub InfoTabShowsVersionResourceAndIcon()
        Using form As SUISOKU.Main = ShowMain()
            ' Reads MyVersion from the program's own resource table, so the test follows whatever
            ' version string the build carries.
            Dim resources As New Resources.ResourceManager("SUISOKU.Resources", GetType(SUISOKU.Main).Assembly)
            Assert.Equal(resources.GetString("MyVersion"), Text(form, "MyVer"))
            Assert.NotNull(Find(Of PictureBox)(form, "MyIcon").Image)
        End Using
    End Sub

End Class
