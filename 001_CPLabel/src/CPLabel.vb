''' <summary>
''' Shows a "1/N" rate in the label's Text, built from a total count and two hit counts set through
''' properties; Calc writes the rate, and each clearing method resets counters and blanks Text, so
''' Calc must run again to show a value.
''' </summary>
Public Class CPLabel

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Public Enum eCalcMode
        Both = 0
        Side = 1
    End Enum

    Private _CalcMode As eCalcMode = eCalcMode.Both
    <System.ComponentModel.DefaultValue(0)> Public Property CalcMode() As eCalcMode
        Get
            Return _CalcMode
        End Get
        Set(ByVal Value As eCalcMode)
            _CalcMode = Value
        End Set
    End Property

    Private _TotalCnt As Long
    <System.ComponentModel.DefaultValue(0)> Public Property TotalCnt() As Long
        Get
            Return _TotalCnt
        End Get
        Set(ByVal Value As Long)
            _TotalCnt = Value
        End Set
    End Property

    Private _BigCnt As Long
    <System.ComponentModel.DefaultValue(0)> Public Property BigCnt() As Long
        Get
            Return _BigCnt
        End Get
        Set(ByVal Value As Long)
            _BigCnt = Value
        End Set
    End Property

    Private _RegCnt As Long
    <System.ComponentModel.DefaultValue(0)> Public Property RegCnt() As Long
        Get
            Return _RegCnt
        End Get
        Set(ByVal Value As Long)
            _RegCnt = Value
        End Set
    End Property

    ''' <summary>
    ''' In Both mode the two rates combine as product over sum: Total 600, Big 2, Reg 3 gives 300
    ''' and 200, so 60000/500 shows "1/120"; Side mode shows only the Big rate.
    ''' </summary>
    Public Sub Calc()
        Dim WkBig As Double, WkReg As Double, WkSum As Double
        Me.Text = ""
        ' Either count at zero leaves Text empty and avoids dividing by zero, even in Side mode
        ' where RegCnt is unused.
        If _BigCnt = 0 Or _RegCnt = 0 Then Exit Sub
        WkBig = CInt(_TotalCnt / _BigCnt)
        If _CalcMode = eCalcMode.Side Then
            Me.Text = "1/" & Format(WkBig, "")
        Else
            WkReg = CInt(_TotalCnt / _RegCnt)
            WkSum = WkBig + WkReg
            If Not WkSum = 0 Then Me.Text = "1/" & Format(CInt(WkBig * WkReg / WkSum), "")
        End If
    End Sub

    Public Sub Cls()
        _TotalCnt = 0
        _BigCnt = 0
        _RegCnt = 0
        Me.Text = ""
    End Sub

    Public Sub ClsTotalCnt()
        _TotalCnt = 0
        Me.Text = ""
    End Sub

    Public Sub ClsBigCnt()
        _BigCnt = 0
        Me.Text = ""
    End Sub

    Public Sub ClsRegCnt()
        _RegCnt = 0
        Me.Text = ""
    End Sub

End Class
