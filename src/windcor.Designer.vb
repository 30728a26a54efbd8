<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class windcor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents wmlbl As System.Windows.Forms.Label
    Friend WithEvents wdlbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents wcsrl As System.Windows.Forms.HScrollBar
    Friend WithEvents Button1 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(windcor))
        Me.wcsrl = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.wmlbl = New System.Windows.Forms.Label()
        Me.wdlbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wcsrl
        '
        Me.wcsrl.LargeChange = 5
        Me.wcsrl.Location = New System.Drawing.Point(56, 32)
        Me.wcsrl.Minimum = 11
        Me.wcsrl.Name = "wcsrl"
        Me.wcsrl.Size = New System.Drawing.Size(168, 16)
        Me.wcsrl.TabIndex = 0
        Me.wcsrl.Value = 30
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Multiply raw wind speed by"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(64, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "because it is about"
        '
        'wmlbl
        '
        Me.wmlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wmlbl.ForeColor = System.Drawing.Color.Red
        Me.wmlbl.Location = New System.Drawing.Point(192, 64)
        Me.wmlbl.Name = "wmlbl"
        Me.wmlbl.Size = New System.Drawing.Size(32, 16)
        Me.wmlbl.TabIndex = 3
        Me.wmlbl.Text = "1.45"
        '
        'wdlbl
        '
        Me.wdlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wdlbl.ForeColor = System.Drawing.Color.Red
        Me.wdlbl.Location = New System.Drawing.Point(160, 80)
        Me.wdlbl.Name = "wdlbl"
        Me.wdlbl.Size = New System.Drawing.Size(36, 16)
        Me.wdlbl.TabIndex = 4
        Me.wdlbl.Text = "70%"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(192, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "of"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(64, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "officially measured value."
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(96, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "(Adjust scroll bar)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(104, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 40)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "OK"
        '
        'windcor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(280, 174)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.wdlbl)
        Me.Controls.Add(Me.wmlbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.wcsrl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "windcor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wind Speed Correction Factor"
        Me.ResumeLayout(False)

    End Sub

End Class
