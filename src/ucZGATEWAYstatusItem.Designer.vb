<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucZGATEWAYstatusItem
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNum = New System.Windows.Forms.Label()
        Me.txtTCPreg = New System.Windows.Forms.Label()
        Me.txtTCPtag = New System.Windows.Forms.Label()
        Me.txtTCPVal = New System.Windows.Forms.Label()
        Me.txtTCPdt = New System.Windows.Forms.Label()
        Me.txtTCPstat = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtNum
        '
        Me.txtNum.BackColor = System.Drawing.Color.RoyalBlue
        Me.txtNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum.ForeColor = System.Drawing.Color.White
        Me.txtNum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNum.Location = New System.Drawing.Point(3, 2)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(29, 16)
        Me.txtNum.TabIndex = 188
        Me.txtNum.Text = "500"
        Me.txtNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTCPreg
        '
        Me.txtTCPreg.BackColor = System.Drawing.Color.White
        Me.txtTCPreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPreg.ForeColor = System.Drawing.Color.Black
        Me.txtTCPreg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTCPreg.Location = New System.Drawing.Point(37, 2)
        Me.txtTCPreg.Name = "txtTCPreg"
        Me.txtTCPreg.Size = New System.Drawing.Size(44, 16)
        Me.txtTCPreg.TabIndex = 189
        Me.txtTCPreg.Text = "400011"
        Me.txtTCPreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTCPtag
        '
        Me.txtTCPtag.BackColor = System.Drawing.Color.White
        Me.txtTCPtag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPtag.ForeColor = System.Drawing.Color.Black
        Me.txtTCPtag.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTCPtag.Location = New System.Drawing.Point(85, 2)
        Me.txtTCPtag.Name = "txtTCPtag"
        Me.txtTCPtag.Size = New System.Drawing.Size(201, 16)
        Me.txtTCPtag.TabIndex = 194
        Me.txtTCPtag.Text = "123456789012345"
        '
        'txtTCPVal
        '
        Me.txtTCPVal.BackColor = System.Drawing.Color.White
        Me.txtTCPVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPVal.ForeColor = System.Drawing.Color.Black
        Me.txtTCPVal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTCPVal.Location = New System.Drawing.Point(404, 2)
        Me.txtTCPVal.Name = "txtTCPVal"
        Me.txtTCPVal.Size = New System.Drawing.Size(180, 16)
        Me.txtTCPVal.TabIndex = 196
        Me.txtTCPVal.Text = "1.653478"
        '
        'txtTCPdt
        '
        Me.txtTCPdt.BackColor = System.Drawing.Color.White
        Me.txtTCPdt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPdt.ForeColor = System.Drawing.Color.Black
        Me.txtTCPdt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTCPdt.Location = New System.Drawing.Point(290, 2)
        Me.txtTCPdt.Name = "txtTCPdt"
        Me.txtTCPdt.Size = New System.Drawing.Size(110, 16)
        Me.txtTCPdt.TabIndex = 199
        Me.txtTCPdt.Text = "U32 SWP"
        Me.txtTCPdt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTCPstat
        '
        Me.txtTCPstat.BackColor = System.Drawing.Color.White
        Me.txtTCPstat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCPstat.ForeColor = System.Drawing.Color.Black
        Me.txtTCPstat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTCPstat.Location = New System.Drawing.Point(588, 2)
        Me.txtTCPstat.Name = "txtTCPstat"
        Me.txtTCPstat.Size = New System.Drawing.Size(52, 16)
        Me.txtTCPstat.TabIndex = 200
        Me.txtTCPstat.Text = "FAIL"
        Me.txtTCPstat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucZGATEWAYstatusItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Controls.Add(Me.txtTCPstat)
        Me.Controls.Add(Me.txtTCPdt)
        Me.Controls.Add(Me.txtTCPVal)
        Me.Controls.Add(Me.txtTCPtag)
        Me.Controls.Add(Me.txtTCPreg)
        Me.Controls.Add(Me.txtNum)
        Me.Name = "ucZGATEWAYstatusItem"
        Me.Size = New System.Drawing.Size(644, 21)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNum As System.Windows.Forms.Label
    Friend WithEvents txtTCPreg As System.Windows.Forms.Label
    Friend WithEvents txtTCPtag As System.Windows.Forms.Label
    Friend WithEvents txtTCPVal As System.Windows.Forms.Label
    Friend WithEvents txtTCPdt As System.Windows.Forms.Label
    Friend WithEvents txtTCPstat As System.Windows.Forms.Label

End Class
