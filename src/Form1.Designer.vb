Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblDie1 As System.Windows.Forms.Label
    Friend WithEvents lblDie2 As System.Windows.Forms.Label
    Friend WithEvents lblPoint As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblDie1 = New System.Windows.Forms.Label
        Me.lblDie2 = New System.Windows.Forms.Label
        Me.lblPoint = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDie1)
        Me.GroupBox1.Controls.Add(Me.lblDie2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dice"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblPoint)
        Me.GroupBox2.Location = New System.Drawing.Point(200, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 128)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Point"
        Me.GroupBox2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(88, 168)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Roll"
        '
        'lblDie1
        '
        Me.lblDie1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDie1.Location = New System.Drawing.Point(24, 32)
        Me.lblDie1.Name = "lblDie1"
        Me.lblDie1.Size = New System.Drawing.Size(40, 64)
        Me.lblDie1.TabIndex = 0
        Me.lblDie1.Text = "0"
        Me.lblDie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDie2
        '
        Me.lblDie2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDie2.Location = New System.Drawing.Point(104, 32)
        Me.lblDie2.Name = "lblDie2"
        Me.lblDie2.Size = New System.Drawing.Size(40, 64)
        Me.lblDie2.TabIndex = 0
        Me.lblDie2.Text = "0"
        Me.lblDie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPoint
        '
        Me.lblPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoint.Location = New System.Drawing.Point(24, 32)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(40, 64)
        Me.lblPoint.TabIndex = 1
        Me.lblPoint.Text = "0"
        Me.lblPoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResult
        '
        Me.lblResult.Location = New System.Drawing.Point(0, 240)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(288, 32)
        Me.lblResult.TabIndex = 3
        Me.lblResult.Text = "Roll!"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Craps"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
