''' <summary>
''' Displays one TCP item as a row of text boxes and tracks whether that row is selected. The
''' constructor keeps the lookup tables it is given: data-type names, per-device lists of resource
''' names, and device names. Init uses the item's ids as indexes into those tables and turns its
''' zero-based addresses into the one-based numbers shown. A click on the row or on any of its boxes
''' raises premuto with the row number. The selection changes only through selezionata, which sets
''' the flag that isSelected returns and recolours the row.
''' </summary>
Public Class ucZGATEWAYitem

    Private tipoDatiNomi() As String
    Private risorse As ArrayList
    Private moduliName() As String
    Private selected As Boolean

    Public Event premuto(ByVal num As String)

    Public Sub New(ByRef tipoDati() As String, ByRef r As ArrayList, ByRef m() As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        ' This style is what makes OnNotifyMessage below get called at all.
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        tipoDatiNomi = tipoDati
        risorse = r
        moduliName = m
    End Sub

    Public Sub Init(ByVal num As Integer, ByRef d As clsTCPitem)
        ' num e' il numero progressivo
        txtNum.Text = String.Format("{0}", num)
        ' For example, tcp_reg_addr 0 shows 40001 for holding registers (type 2), 30001 for input
        ' registers (3), 10001 for discrete inputs (1) and 1 for coils (0).
        Dim area As Integer
        If d.rs485_req_type = 2 Then
            area = 40000
        ElseIf d.rs485_req_type = 3 Then
            area = 30000
        Else
            area = 10000 * d.rs485_req_type
        End If
        txtTCPreg.Text = String.Format("{0}", d.tcp_reg_addr + 1 + area)
        txtTCPtag.Text = d.nome
        txt485did.Text = moduliName(d.rs485_device_id)
        ' rs485_device_id indexes both moduliName and risorse, so the two tables must list the
        ' devices in the same order.
        Dim r As ArrayList = DirectCast(risorse.Item(d.rs485_device_id), ArrayList)
        ' A resource id past the end of the device's list shows an empty box instead of throwing.
        If d.rs485_resource_id < r.Count Then
            txt485rid.Text = CStr(r.Item(d.rs485_resource_id))
        Else
            txt485rid.Text = ""
        End If
        txt485reg.Text = String.Format("{0}", d.rs485_reg_addr + 1)
        txt485dt.Text = tipoDatiNomi(d.rs485_data_type)
        txt485num.Text = String.Format("{0}", d.rs485 + 1)
        txt485addr.Text = String.Format("{0}", d.rs485_addr)
    End Sub

    Public Function isSelected() As Boolean
        Return selected
    End Function

    Public Sub selezionata(ByVal b As Boolean)
        selected = b
        If b Then
            Me.BackColor = Color.Orange
        Else
            Me.BackColor = Color.LightSkyBlue
        End If
    End Sub

    Private Sub item_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, txtNum.MouseClick, txtTCPreg.MouseClick, txtTCPtag.MouseClick, txt485did.MouseClick, txt485rid.MouseClick, txt485reg.MouseClick, txt485dt.MouseClick, txt485num.MouseClick, txt485addr.MouseClick
        RaiseEvent premuto(txtNum.Text)
    End Sub

    Protected Overrides Sub OnNotifyMessage(ByVal m As System.Windows.Forms.Message)
        ' Filter out the WM_ERASEBKGND message
        If m.Msg <> &H14 Then
            MyBase.OnNotifyMessage(m)
        End If
    End Sub
End Class
