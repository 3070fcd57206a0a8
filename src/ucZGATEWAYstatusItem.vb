' Shows one status row for a clsTCPstatusItem: its 1-based number, a computed register number,
' name, value, data-type name and a coloured status field. Init indexes the constructor's name
' table by rs485_data_type, so the table must cover every type value used. setTestStato later
' changes only the status and value fields.
Imports System.Windows.Forms
Public Class ucZGATEWAYstatusItem

    Private tipoDatiNomi() As String

    Public Sub New(ByRef tipoDati() As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        tipoDatiNomi = tipoDati


    End Sub
    Public Sub Init(ByVal num As Integer, ByRef d As clsTCPstatusItem)
        ' num e' il numero progressivo

        txtNum.Text = String.Format("{0}", num)
        ' The offset depends on rs485_req_type: 2 gives 40000, 3 gives 30000, and any other value
        ' gives 10000 times the type, so 1 gives 10000 and 0 gives 0.
        Dim area As Integer
        If d.rs485_req_type = 2 Then
            area = 40000
        ElseIf d.rs485_req_type = 3 Then
            area = 30000
        Else
            area = 10000 * d.rs485_req_type
        End If

        ' The shown register is tcp_reg_addr made 1-based plus the offset; tcp_reg_addr 5 with
        ' type 3 shows 30006.
        txtTCPreg.Text = String.Format("{0}", d.tcp_reg_addr + 1 + area)



        txtTCPtag.Text = d.nome

        txtTCPVal.Text = String.Format("{0}", d.tcpVal)
        txtTCPdt.Text = tipoDatiNomi(d.rs485_data_type)

        ' tcpStat goes straight to setOkFail, so True is shown as FAIL.
        setOkFail(d.tcpStat)


    End Sub

    ''' <summary>
    ''' Updates only the status field and the value text; the other fields keep what Init wrote.
    ''' </summary>
    Public Sub setTestStato(ByVal b As Boolean, ByVal f As String)
        setOkFail(b)
        txtTCPVal.Text = f
    End Sub
    Private Sub setOkFail(ByVal b As Boolean)
        ' A True argument shows FAIL on red; False shows OK on green.
        If b Then
            txtTCPstat.Text = "FAIL"
            txtTCPstat.BackColor = Color.Red
        Else
            txtTCPstat.Text = "OK"
            txtTCPstat.BackColor = Color.Green
        End If
    End Sub
    Private Sub txtNum_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNum.MouseClick

    End Sub

    Private Sub pbConnect_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub ucZGATEWAYstatusItem_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    Protected Overrides Sub OnNotifyMessage(ByVal m As System.Windows.Forms.Message)
        ' Filter out the WM_ERASEBKGND message
        If m.Msg <> &H14 Then
            MyBase.OnNotifyMessage(m)
        End If
    End Sub


  

    Private Sub txtTCPreg_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTCPreg.MouseClick

    End Sub

    Private Sub txtTCPtag_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTCPtag.MouseClick

    End Sub

    Private Sub txtTCPVal_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTCPVal.MouseClick

    End Sub

    Private Sub txt485rid_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub txt485reg_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub txtTCPdt_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTCPdt.MouseClick

    End Sub

    Private Sub txt485num_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub txtTCPstat_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTCPstat.MouseClick

    End Sub
End Class
