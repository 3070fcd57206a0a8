' Builds a fixed-size list of ucZGATEWAYstatusItem rows spaced 21 pixels apart, all sharing one
' data-type name table that setTipoDati must set before Init. Init only creates empty rows, and
' items is public so callers fill each row through its Init or setTestStato.
Imports System.Windows.Forms
Public Class ucZGATEWAYstatusList

    Public items(-1) As ucZGATEWAYstatusItem
    Private h As Integer
    Private tipoDatiNomi() As String
    Public Sub setTipoDati(ByRef tipoDati() As String)
        tipoDatiNomi = tipoDati
    End Sub
    Public Sub clear()
        Dim i As Integer
        For i = 0 To items.Length - 1
            Me.Controls.Remove(items(i))
            items(i).Dispose()
        Next
        ReDim items(-1)

    End Sub
    ''' <summary>
    ''' Creates len rows, and a len of 0 gives an empty array; clear removes and disposes the
    ''' previous rows.
    ''' </summary>
    Public Sub Init(ByVal len As Integer)
        ReDim items(len - 1)
        Dim i As Integer
        For i = 0 To items.Length - 1
            Dim x As ucZGATEWAYstatusItem
            x = New ucZGATEWAYstatusItem(tipoDatiNomi)
            items(i) = x
            ' The position includes AutoScrollPosition.Y, so the rows line up with the current
            ' scroll offset.
            x.Location = New Point(0, Me.AutoScrollPosition.Y + i * h)

            Me.Controls.Add(items(i))
        Next
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        h = 21
    End Sub

    Private Sub ucZGATEWAYstatusList_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    Protected Overrides Sub OnNotifyMessage(ByVal m As System.Windows.Forms.Message)
        ' Filter out the WM_ERASEBKGND message
        If m.Msg <> &H14 Then
            MyBase.OnNotifyMessage(m)
        End If
    End Sub

End Class
