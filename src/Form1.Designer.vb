<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MelteLioImageButtonBase6 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.MelteLioImageButtonBase5 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.MelteLioImageButtonBase4 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.MelteLioImageButtonBase3 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.MelteLioImageButtonBase2 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.MelteLioImageButtonBase1 = New ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
        Me.SuspendLayout()
        '
        'MelteLioImageButtonBase6
        '
        Me.MelteLioImageButtonBase6.ActiveImage = Global.ImageButtonDemo.My.Resources.Resources.Pressed1
        Me.MelteLioImageButtonBase6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase6.ForeColor = System.Drawing.Color.White
        Me.MelteLioImageButtonBase6.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.Hover
        Me.MelteLioImageButtonBase6.Image = Nothing
        Me.MelteLioImageButtonBase6.ImageKey = Nothing
        Me.MelteLioImageButtonBase6.ImageList = Nothing
        Me.MelteLioImageButtonBase6.Location = New System.Drawing.Point(12, 242)
        Me.MelteLioImageButtonBase6.Name = "MelteLioImageButtonBase6"
        Me.MelteLioImageButtonBase6.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.Normal
        Me.MelteLioImageButtonBase6.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.Pressed
        Me.MelteLioImageButtonBase6.Size = New System.Drawing.Size(165, 40)
        Me.MelteLioImageButtonBase6.TabIndex = 5
        Me.MelteLioImageButtonBase6.Text = "MelteLioImageButtonBase6"
        Me.MelteLioImageButtonBase6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'MelteLioImageButtonBase5
        '
        Me.MelteLioImageButtonBase5.ActiveImage = Nothing
        Me.MelteLioImageButtonBase5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase5.ForeColor = System.Drawing.Color.White
        Me.MelteLioImageButtonBase5.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_11
        Me.MelteLioImageButtonBase5.Image = Nothing
        Me.MelteLioImageButtonBase5.ImageKey = Nothing
        Me.MelteLioImageButtonBase5.ImageList = Nothing
        Me.MelteLioImageButtonBase5.Location = New System.Drawing.Point(12, 196)
        Me.MelteLioImageButtonBase5.Name = "MelteLioImageButtonBase5"
        Me.MelteLioImageButtonBase5.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_02
        Me.MelteLioImageButtonBase5.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_21
        Me.MelteLioImageButtonBase5.Size = New System.Drawing.Size(165, 40)
        Me.MelteLioImageButtonBase5.TabIndex = 4
        Me.MelteLioImageButtonBase5.Text = "MelteLioImageButtonBase5"
        Me.MelteLioImageButtonBase5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'MelteLioImageButtonBase4
        '
        Me.MelteLioImageButtonBase4.ActiveImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_01
        Me.MelteLioImageButtonBase4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase4.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_1
        Me.MelteLioImageButtonBase4.Image = Nothing
        Me.MelteLioImageButtonBase4.ImageKey = Nothing
        Me.MelteLioImageButtonBase4.ImageList = Nothing
        Me.MelteLioImageButtonBase4.Location = New System.Drawing.Point(12, 145)
        Me.MelteLioImageButtonBase4.Name = "MelteLioImageButtonBase4"
        Me.MelteLioImageButtonBase4.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_0
        Me.MelteLioImageButtonBase4.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.ebbtcbindex1_2
        Me.MelteLioImageButtonBase4.Size = New System.Drawing.Size(165, 45)
        Me.MelteLioImageButtonBase4.TabIndex = 3
        Me.MelteLioImageButtonBase4.Text = "MelteLioImageButtonBase4"
        Me.MelteLioImageButtonBase4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'MelteLioImageButtonBase3
        '
        Me.MelteLioImageButtonBase3.ActiveImage = Nothing
        Me.MelteLioImageButtonBase3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase3.ForeColor = System.Drawing.Color.White
        Me.MelteLioImageButtonBase3.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.Hover2
        Me.MelteLioImageButtonBase3.Image = Global.ImageButtonDemo.My.Resources.Resources.Edit
        Me.MelteLioImageButtonBase3.ImageKey = ""
        Me.MelteLioImageButtonBase3.ImageList = Nothing
        Me.MelteLioImageButtonBase3.Location = New System.Drawing.Point(12, 98)
        Me.MelteLioImageButtonBase3.Name = "MelteLioImageButtonBase3"
        Me.MelteLioImageButtonBase3.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.Normal2
        Me.MelteLioImageButtonBase3.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.Presses2
        Me.MelteLioImageButtonBase3.Size = New System.Drawing.Size(165, 41)
        Me.MelteLioImageButtonBase3.TabIndex = 2
        Me.MelteLioImageButtonBase3.Text = "Test Button"
        Me.MelteLioImageButtonBase3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'MelteLioImageButtonBase2
        '
        Me.MelteLioImageButtonBase2.ActiveImage = Global.ImageButtonDemo.My.Resources.Resources.Hot4
        Me.MelteLioImageButtonBase2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase2.ForeColor = System.Drawing.Color.MediumBlue
        Me.MelteLioImageButtonBase2.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.Hover4
        Me.MelteLioImageButtonBase2.Image = Nothing
        Me.MelteLioImageButtonBase2.ImageKey = Nothing
        Me.MelteLioImageButtonBase2.ImageList = Nothing
        Me.MelteLioImageButtonBase2.Location = New System.Drawing.Point(12, 56)
        Me.MelteLioImageButtonBase2.Name = "MelteLioImageButtonBase2"
        Me.MelteLioImageButtonBase2.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.Normal4
        Me.MelteLioImageButtonBase2.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.Presses4
        Me.MelteLioImageButtonBase2.Size = New System.Drawing.Size(165, 36)
        Me.MelteLioImageButtonBase2.TabIndex = 1
        Me.MelteLioImageButtonBase2.Text = "MelteLioImageButtonBase2"
        Me.MelteLioImageButtonBase2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'MelteLioImageButtonBase1
        '
        Me.MelteLioImageButtonBase1.ActiveImage = Global.ImageButtonDemo.My.Resources.Resources.Active5
        Me.MelteLioImageButtonBase1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MelteLioImageButtonBase1.HoverImage = Global.ImageButtonDemo.My.Resources.Resources.Hover5
        Me.MelteLioImageButtonBase1.Image = Nothing
        Me.MelteLioImageButtonBase1.ImageKey = Nothing
        Me.MelteLioImageButtonBase1.ImageList = Nothing
        Me.MelteLioImageButtonBase1.Location = New System.Drawing.Point(12, 12)
        Me.MelteLioImageButtonBase1.Name = "MelteLioImageButtonBase1"
        Me.MelteLioImageButtonBase1.NormalImage = Global.ImageButtonDemo.My.Resources.Resources.Normal5
        Me.MelteLioImageButtonBase1.PressedImage = Global.ImageButtonDemo.My.Resources.Resources.Presses5
        Me.MelteLioImageButtonBase1.Size = New System.Drawing.Size(165, 38)
        Me.MelteLioImageButtonBase1.TabIndex = 0
        Me.MelteLioImageButtonBase1.Text = "MelteLioImageButtonBase1"
        Me.MelteLioImageButtonBase1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MelteLioImageButtonBase1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(192, 303)
        Me.Controls.Add(Me.MelteLioImageButtonBase6)
        Me.Controls.Add(Me.MelteLioImageButtonBase5)
        Me.Controls.Add(Me.MelteLioImageButtonBase4)
        Me.Controls.Add(Me.MelteLioImageButtonBase3)
        Me.Controls.Add(Me.MelteLioImageButtonBase2)
        Me.Controls.Add(Me.MelteLioImageButtonBase1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MelteLioImageButtonBase1 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
    Friend WithEvents MelteLioImageButtonBase2 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
    Friend WithEvents MelteLioImageButtonBase3 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
    Friend WithEvents MelteLioImageButtonBase4 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
    Friend WithEvents MelteLioImageButtonBase5 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
    Friend WithEvents MelteLioImageButtonBase6 As ImageButton.MelteLio.Controls.Base.Button.MelteLioImageButtonBase
End Class
