<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucZGATEWAYitem
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNum = New System.Windows.Forms.Label()
        Me.txtTCPreg = New System.Windows.Forms.Label()
        Me.txtTCPtag = New System.Windows.Forms.Label()
        Me.txt485did = New System.Windows.Forms.Label()
        Me.txt485rid = New System.Windows.Forms.Label()
        Me.txt485reg = New System.Windows.Forms.Label()
        Me.txt485dt = New System.Windows.Forms.Label()
        Me.txt485num = New System.Windows.Forms.Label()
        Me.txt485addr = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtNum
        '
        Me.txtNum.BackColor = System.Drawing.Color.RoyalBlue
        Me.txtNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum.ForeColor = System.Drawing.Color.White
        Me.txtNum.Location = New System.Drawing.Point(3, 2)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(29, 16)
        Me.txtNum.TabIndex = 0
        Me.txtNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTCPreg
        '
        Me.txtTCPreg.BackColor = System.Drawing.Color.White
        Me.txtTCPreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPreg.ForeColor = System.Drawing.Color.Black
        Me.txtTCPreg.Location = New System.Drawing.Point(36, 2)
        Me.txtTCPreg.Name = "txtTCPreg"
        Me.txtTCPreg.Size = New System.Drawing.Size(44, 16)
        Me.txtTCPreg.TabIndex = 1
        Me.txtTCPreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTCPtag
        '
        Me.txtTCPtag.BackColor = System.Drawing.Color.White
        Me.txtTCPtag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPtag.ForeColor = System.Drawing.Color.Black
        Me.txtTCPtag.Location = New System.Drawing.Point(84, 2)
        Me.txtTCPtag.Name = "txtTCPtag"
        Me.txtTCPtag.Size = New System.Drawing.Size(140, 16)
        Me.txtTCPtag.TabIndex = 2
        Me.txtTCPtag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt485did
        '
        Me.txt485did.BackColor = System.Drawing.Color.White
        Me.txt485did.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485did.ForeColor = System.Drawing.Color.Black
        Me.txt485did.Location = New System.Drawing.Point(228, 2)
        Me.txt485did.Name = "txt485did"
        Me.txt485did.Size = New System.Drawing.Size(110, 16)
        Me.txt485did.TabIndex = 3
        Me.txt485did.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt485rid
        '
        Me.txt485rid.BackColor = System.Drawing.Color.White
        Me.txt485rid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485rid.ForeColor = System.Drawing.Color.Black
        Me.txt485rid.Location = New System.Drawing.Point(342, 2)
        Me.txt485rid.Name = "txt485rid"
        Me.txt485rid.Size = New System.Drawing.Size(100, 16)
        Me.txt485rid.TabIndex = 4
        Me.txt485rid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt485reg
        '
        Me.txt485reg.BackColor = System.Drawing.Color.White
        Me.txt485reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485reg.ForeColor = System.Drawing.Color.Black
        Me.txt485reg.Location = New System.Drawing.Point(446, 2)
        Me.txt485reg.Name = "txt485reg"
        Me.txt485reg.Size = New System.Drawing.Size(44, 16)
        Me.txt485reg.TabIndex = 5
        Me.txt485reg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt485dt
        '
        Me.txt485dt.BackColor = System.Drawing.Color.White
        Me.txt485dt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485dt.ForeColor = System.Drawing.Color.Black
        Me.txt485dt.Location = New System.Drawing.Point(494, 2)
        Me.txt485dt.Name = "txt485dt"
        Me.txt485dt.Size = New System.Drawing.Size(74, 16)
        Me.txt485dt.TabIndex = 6
        Me.txt485dt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt485num
        '
        Me.txt485num.BackColor = System.Drawing.Color.White
        Me.txt485num.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485num.ForeColor = System.Drawing.Color.Black
        Me.txt485num.Location = New System.Drawing.Point(572, 2)
        Me.txt485num.Name = "txt485num"
        Me.txt485num.Size = New System.Drawing.Size(30, 16)
        Me.txt485num.TabIndex = 7
        Me.txt485num.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt485addr
        '
        Me.txt485addr.BackColor = System.Drawing.Color.White
        Me.txt485addr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt485addr.ForeColor = System.Drawing.Color.Black
        Me.txt485addr.Location = New System.Drawing.Point(606, 2)
        Me.txt485addr.Name = "txt485addr"
        Me.txt485addr.Size = New System.Drawing.Size(32, 16)
        Me.txt485addr.TabIndex = 8
        Me.txt485addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucZGATEWAYitem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Controls.Add(Me.txt485addr)
        Me.Controls.Add(Me.txt485num)
        Me.Controls.Add(Me.txt485dt)
        Me.Controls.Add(Me.txt485reg)
        Me.Controls.Add(Me.txt485rid)
        Me.Controls.Add(Me.txt485did)
        Me.Controls.Add(Me.txtTCPtag)
        Me.Controls.Add(Me.txtTCPreg)
        Me.Controls.Add(Me.txtNum)
        Me.Name = "ucZGATEWAYitem"
        Me.Size = New System.Drawing.Size(644, 21)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNum As System.Windows.Forms.Label
    Friend WithEvents txtTCPreg As System.Windows.Forms.Label
    Friend WithEvents txtTCPtag As System.Windows.Forms.Label
    Friend WithEvents txt485did As System.Windows.Forms.Label
    Friend WithEvents txt485rid As System.Windows.Forms.Label
    Friend WithEvents txt485reg As System.Windows.Forms.Label
    Friend WithEvents txt485dt As System.Windows.Forms.Label
    Friend WithEvents txt485num As System.Windows.Forms.Label
    Friend WithEvents txt485addr As System.Windows.Forms.Label

End Class
