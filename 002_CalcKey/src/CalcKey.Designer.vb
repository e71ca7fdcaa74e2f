<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalcKey
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalcKey))
        Me.Key9 = New System.Windows.Forms.PictureBox()
        Me.Key8 = New System.Windows.Forms.PictureBox()
        Me.Key7 = New System.Windows.Forms.PictureBox()
        Me.Key6 = New System.Windows.Forms.PictureBox()
        Me.Key5 = New System.Windows.Forms.PictureBox()
        Me.Key4 = New System.Windows.Forms.PictureBox()
        Me.Key3 = New System.Windows.Forms.PictureBox()
        Me.Key2 = New System.Windows.Forms.PictureBox()
        Me.Key1 = New System.Windows.Forms.PictureBox()
        Me.KeyE = New System.Windows.Forms.PictureBox()
        Me.KeyC = New System.Windows.Forms.PictureBox()
        Me.Key0 = New System.Windows.Forms.PictureBox()
        Me.Key9R = New System.Windows.Forms.PictureBox()
        Me.Key8R = New System.Windows.Forms.PictureBox()
        Me.Key7R = New System.Windows.Forms.PictureBox()
        Me.Key6R = New System.Windows.Forms.PictureBox()
        Me.Key5R = New System.Windows.Forms.PictureBox()
        Me.Key4R = New System.Windows.Forms.PictureBox()
        Me.Key3R = New System.Windows.Forms.PictureBox()
        Me.Key2R = New System.Windows.Forms.PictureBox()
        Me.Key1R = New System.Windows.Forms.PictureBox()
        Me.Key0R = New System.Windows.Forms.PictureBox()
        Me.KeyCR = New System.Windows.Forms.PictureBox()
        Me.KeyER = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'Key9
        '
        Me.Key9.Image = CType(resources.GetObject("Key9.Image"), System.Drawing.Image)
        Me.Key9.Location = New System.Drawing.Point(63, 3)
        Me.Key9.Name = "Key9"
        Me.Key9.Size = New System.Drawing.Size(24, 24)
        Me.Key9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'Key8
        '
        Me.Key8.Image = CType(resources.GetObject("Key8.Image"), System.Drawing.Image)
        Me.Key8.Location = New System.Drawing.Point(33, 3)
        Me.Key8.Name = "Key8"
        Me.Key8.Size = New System.Drawing.Size(24, 24)
        '
        'Key7
        '
        Me.Key7.Image = CType(resources.GetObject("Key7.Image"), System.Drawing.Image)
        Me.Key7.Location = New System.Drawing.Point(3, 3)
        Me.Key7.Name = "Key7"
        Me.Key7.Size = New System.Drawing.Size(24, 24)
        '
        'Key6
        '
        Me.Key6.Image = CType(resources.GetObject("Key6.Image"), System.Drawing.Image)
        Me.Key6.Location = New System.Drawing.Point(63, 33)
        Me.Key6.Name = "Key6"
        Me.Key6.Size = New System.Drawing.Size(24, 24)
        '
        'Key5
        '
        Me.Key5.Image = CType(resources.GetObject("Key5.Image"), System.Drawing.Image)
        Me.Key5.Location = New System.Drawing.Point(33, 33)
        Me.Key5.Name = "Key5"
        Me.Key5.Size = New System.Drawing.Size(24, 24)
        '
        'Key4
        '
        Me.Key4.Image = CType(resources.GetObject("Key4.Image"), System.Drawing.Image)
        Me.Key4.Location = New System.Drawing.Point(3, 33)
        Me.Key4.Name = "Key4"
        Me.Key4.Size = New System.Drawing.Size(24, 24)
        '
        'Key3
        '
        Me.Key3.Image = CType(resources.GetObject("Key3.Image"), System.Drawing.Image)
        Me.Key3.Location = New System.Drawing.Point(63, 63)
        Me.Key3.Name = "Key3"
        Me.Key3.Size = New System.Drawing.Size(24, 24)
        '
        'Key2
        '
        Me.Key2.Image = CType(resources.GetObject("Key2.Image"), System.Drawing.Image)
        Me.Key2.Location = New System.Drawing.Point(33, 63)
        Me.Key2.Name = "Key2"
        Me.Key2.Size = New System.Drawing.Size(24, 24)
        '
        'Key1
        '
        Me.Key1.Image = CType(resources.GetObject("Key1.Image"), System.Drawing.Image)
        Me.Key1.Location = New System.Drawing.Point(3, 63)
        Me.Key1.Name = "Key1"
        Me.Key1.Size = New System.Drawing.Size(24, 24)
        '
        'KeyE
        '
        Me.KeyE.Image = CType(resources.GetObject("KeyE.Image"), System.Drawing.Image)
        Me.KeyE.Location = New System.Drawing.Point(63, 93)
        Me.KeyE.Name = "KeyE"
        Me.KeyE.Size = New System.Drawing.Size(24, 24)
        '
        'KeyC
        '
        Me.KeyC.Image = CType(resources.GetObject("KeyC.Image"), System.Drawing.Image)
        Me.KeyC.Location = New System.Drawing.Point(33, 93)
        Me.KeyC.Name = "KeyC"
        Me.KeyC.Size = New System.Drawing.Size(24, 24)
        '
        'Key0
        '
        Me.Key0.Image = CType(resources.GetObject("Key0.Image"), System.Drawing.Image)
        Me.Key0.Location = New System.Drawing.Point(3, 93)
        Me.Key0.Name = "Key0"
        Me.Key0.Size = New System.Drawing.Size(24, 24)
        '
        'Key9R
        '
        Me.Key9R.Enabled = False
        Me.Key9R.Image = CType(resources.GetObject("Key9R.Image"), System.Drawing.Image)
        Me.Key9R.Location = New System.Drawing.Point(63, 3)
        Me.Key9R.Name = "Key9R"
        Me.Key9R.Size = New System.Drawing.Size(24, 24)
        Me.Key9R.Visible = False
        '
        'Key8R
        '
        Me.Key8R.Enabled = False
        Me.Key8R.Image = CType(resources.GetObject("Key8R.Image"), System.Drawing.Image)
        Me.Key8R.Location = New System.Drawing.Point(33, 3)
        Me.Key8R.Name = "Key8R"
        Me.Key8R.Size = New System.Drawing.Size(24, 24)
        Me.Key8R.Visible = False
        '
        'Key7R
        '
        Me.Key7R.Enabled = False
        Me.Key7R.Image = CType(resources.GetObject("Key7R.Image"), System.Drawing.Image)
        Me.Key7R.Location = New System.Drawing.Point(3, 3)
        Me.Key7R.Name = "Key7R"
        Me.Key7R.Size = New System.Drawing.Size(24, 24)
        Me.Key7R.Visible = False
        '
        'Key6R
        '
        Me.Key6R.Enabled = False
        Me.Key6R.Image = CType(resources.GetObject("Key6R.Image"), System.Drawing.Image)
        Me.Key6R.Location = New System.Drawing.Point(63, 33)
        Me.Key6R.Name = "Key6R"
        Me.Key6R.Size = New System.Drawing.Size(24, 24)
        Me.Key6R.Visible = False
        '
        'Key5R
        '
        Me.Key5R.Enabled = False
        Me.Key5R.Image = CType(resources.GetObject("Key5R.Image"), System.Drawing.Image)
        Me.Key5R.Location = New System.Drawing.Point(33, 33)
        Me.Key5R.Name = "Key5R"
        Me.Key5R.Size = New System.Drawing.Size(24, 24)
        Me.Key5R.Visible = False
        '
        'Key4R
        '
        Me.Key4R.Enabled = False
        Me.Key4R.Image = CType(resources.GetObject("Key4R.Image"), System.Drawing.Image)
        Me.Key4R.Location = New System.Drawing.Point(3, 33)
        Me.Key4R.Name = "Key4R"
        Me.Key4R.Size = New System.Drawing.Size(24, 24)
        Me.Key4R.Visible = False
        '
        'Key3R
        '
        Me.Key3R.Enabled = False
        Me.Key3R.Image = CType(resources.GetObject("Key3R.Image"), System.Drawing.Image)
        Me.Key3R.Location = New System.Drawing.Point(63, 63)
        Me.Key3R.Name = "Key3R"
        Me.Key3R.Size = New System.Drawing.Size(24, 24)
        Me.Key3R.Visible = False
        '
        'Key2R
        '
        Me.Key2R.Enabled = False
        Me.Key2R.Image = CType(resources.GetObject("Key2R.Image"), System.Drawing.Image)
        Me.Key2R.Location = New System.Drawing.Point(33, 63)
        Me.Key2R.Name = "Key2R"
        Me.Key2R.Size = New System.Drawing.Size(24, 24)
        Me.Key2R.Visible = False
        '
        'Key1R
        '
        Me.Key1R.Enabled = False
        Me.Key1R.Image = CType(resources.GetObject("Key1R.Image"), System.Drawing.Image)
        Me.Key1R.Location = New System.Drawing.Point(3, 63)
        Me.Key1R.Name = "Key1R"
        Me.Key1R.Size = New System.Drawing.Size(24, 24)
        Me.Key1R.Visible = False
        '
        'Key0R
        '
        Me.Key0R.Enabled = False
        Me.Key0R.Image = CType(resources.GetObject("Key0R.Image"), System.Drawing.Image)
        Me.Key0R.Location = New System.Drawing.Point(3, 93)
        Me.Key0R.Name = "Key0R"
        Me.Key0R.Size = New System.Drawing.Size(24, 24)
        Me.Key0R.Visible = False
        '
        'KeyCR
        '
        Me.KeyCR.Enabled = False
        Me.KeyCR.Image = CType(resources.GetObject("KeyCR.Image"), System.Drawing.Image)
        Me.KeyCR.Location = New System.Drawing.Point(33, 93)
        Me.KeyCR.Name = "KeyCR"
        Me.KeyCR.Size = New System.Drawing.Size(24, 24)
        Me.KeyCR.Visible = False
        '
        'KeyER
        '
        Me.KeyER.Enabled = False
        Me.KeyER.Image = CType(resources.GetObject("KeyER.Image"), System.Drawing.Image)
        Me.KeyER.Location = New System.Drawing.Point(63, 93)
        Me.KeyER.Name = "KeyER"
        Me.KeyER.Size = New System.Drawing.Size(24, 24)
        Me.KeyER.Visible = False
        '
        'CalcKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.KeyER)
        Me.Controls.Add(Me.KeyCR)
        Me.Controls.Add(Me.Key0R)
        Me.Controls.Add(Me.Key1R)
        Me.Controls.Add(Me.Key2R)
        Me.Controls.Add(Me.Key3R)
        Me.Controls.Add(Me.Key4R)
        Me.Controls.Add(Me.Key5R)
        Me.Controls.Add(Me.Key6R)
        Me.Controls.Add(Me.Key7R)
        Me.Controls.Add(Me.Key8R)
        Me.Controls.Add(Me.Key9R)
        Me.Controls.Add(Me.Key0)
        Me.Controls.Add(Me.KeyC)
        Me.Controls.Add(Me.KeyE)
        Me.Controls.Add(Me.Key1)
        Me.Controls.Add(Me.Key2)
        Me.Controls.Add(Me.Key3)
        Me.Controls.Add(Me.Key4)
        Me.Controls.Add(Me.Key5)
        Me.Controls.Add(Me.Key6)
        Me.Controls.Add(Me.Key7)
        Me.Controls.Add(Me.Key8)
        Me.Controls.Add(Me.Key9)
        Me.Name = "CalcKey"
        Me.Size = New System.Drawing.Size(92, 122)
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents Key9 As System.Windows.Forms.PictureBox
    Friend WithEvents Key8 As System.Windows.Forms.PictureBox
    Friend WithEvents Key7 As System.Windows.Forms.PictureBox
    Friend WithEvents Key6 As System.Windows.Forms.PictureBox
    Friend WithEvents Key5 As System.Windows.Forms.PictureBox
    Friend WithEvents Key4 As System.Windows.Forms.PictureBox
    Friend WithEvents Key3 As System.Windows.Forms.PictureBox
    Friend WithEvents Key2 As System.Windows.Forms.PictureBox
    Friend WithEvents Key1 As System.Windows.Forms.PictureBox
    Friend WithEvents KeyE As System.Windows.Forms.PictureBox
    Friend WithEvents KeyC As System.Windows.Forms.PictureBox
    Friend WithEvents Key0 As System.Windows.Forms.PictureBox
    Friend WithEvents Key9R As System.Windows.Forms.PictureBox
    Friend WithEvents Key8R As System.Windows.Forms.PictureBox
    Friend WithEvents Key7R As System.Windows.Forms.PictureBox
    Friend WithEvents Key6R As System.Windows.Forms.PictureBox
    Friend WithEvents Key5R As System.Windows.Forms.PictureBox
    Friend WithEvents Key4R As System.Windows.Forms.PictureBox
    Friend WithEvents Key3R As System.Windows.Forms.PictureBox
    Friend WithEvents Key2R As System.Windows.Forms.PictureBox
    Friend WithEvents Key1R As System.Windows.Forms.PictureBox
    Friend WithEvents Key0R As System.Windows.Forms.PictureBox
    Friend WithEvents KeyCR As System.Windows.Forms.PictureBox
    Friend WithEvents KeyER As System.Windows.Forms.PictureBox

End Class
