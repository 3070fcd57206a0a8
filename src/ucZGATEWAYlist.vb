' Keeps a vertically stacked, scrollable list of ucZGATEWAYitem rows built from clsTCPitem data.
' The private items array and the counter next_item track the rows together. Every add, remove or
' swap rewrites the array and then calls renumber and/or Review, so each row's txtNum text and Y
' position follow its array index. The tables given through setTipoDati, setRisorse and
' setModuliName are handed to each new row, so they must be set before AddNext. Selection comes
' from the rows' premuto event, which premutoHandler matches against txtNum text.
Imports System.Windows.Forms
Public Class ucZGATEWAYlist


    Private items(-1) As ucZGATEWAYitem ' questo array deve essere privato
    ''' <summary>
    ''' Counts the rows in use and is also the index that the next added row takes.
    ''' </summary>
    Private next_item As Integer = 0
    ''' <summary>
    ''' Row height in pixels, set to 21 by the constructor and used as the vertical step between
    ''' rows.
    ''' </summary>
    Private h As Integer
    Private tipoDatiNomi() As String
    Private risorse As ArrayList
    Private moduliName() As String

    Public Sub setTipoDati(ByRef tipoDati() As String)
        tipoDatiNomi = tipoDati
    End Sub
    Public Sub setRisorse(ByRef r As ArrayList)
        risorse = r
    End Sub
    Public Sub setModuliName(ByRef m() As String)
        moduliName = m
    End Sub
    Public Sub clear()
        Dim i As Integer
        For i = 0 To items.Length - 1
            Me.Controls.Remove(items(i))
            items(i).Dispose()
        Next
        ReDim items(-1)
        next_item = 0
    End Sub

    Public Sub gestioneDigitalePremuto()
    End Sub

    Public Sub AddNext(ByRef d As clsTCPitem)
        ' Aggiunge in fondo alla lista una ucZGATEWAYitem
        Dim x As ucZGATEWAYitem
        x = New ucZGATEWAYitem(tipoDatiNomi, risorse, moduliName)
        ' Rows are numbered from 1, so the fourth row added (next_item 3) shows number 4.
        x.Init(next_item + 1, d)
        AddHandler x.premuto, AddressOf Me.premutoHandler
        ' Adding AutoScrollPosition.Y, which is zero or negative when scrolled, places the row
        ' against the current scroll offset: row 3 with a scroll of -42 lands at 3*21-42 = 21.
        x.Location = New Point(0, Me.AutoScrollPosition.Y + next_item * h)
        ReDim Preserve items(next_item)
        items(next_item) = x
        Me.Controls.Add(items(next_item))

        Me.Controls.Add(x)
        next_item += 1
        Review()
    End Sub
    Public Sub RemoveAT(ByVal pos As Integer)

        Dim i As Integer
        ' The new array has next_item-1 slots, one fewer than the rows in use.
        Dim temp(next_item - 2) As ucZGATEWAYitem
        Dim x As ucZGATEWAYitem = items(pos)
        Me.Controls.Remove(x)
        x.Dispose()
        If next_item > 1 Then
            ' Rows before pos keep their index and rows after pos move down one; removing pos 1 of
            ' 4 keeps row 0 and moves rows 2 and 3 to 1 and 2.
            For i = 0 To pos - 1
                temp(i) = items(i)
            Next
            For i = pos + 1 To next_item - 1
                temp(i - 1) = items(i)
            Next
            items = temp
            next_item -= 1
        Else
            next_item = 0
        End If
        ' Only the numbers are refreshed here; RemoveATandReview also repositions the rows.
        renumber()
    End Sub
    Public Sub RemoveATandReview(ByVal pos As Integer)
        RemoveAT(pos)
        Review()
    End Sub

    Public Sub Review()
        Dim i As Integer
        For i = 0 To next_item - 1
            items(i).Location = New Point(0, Me.AutoScrollPosition.Y + i * h)
        Next
    End Sub
    Public Function getSelected() As Integer
        Dim i As Integer
        For i = 0 To next_item - 1
            ' Only the first selected row is returned, or -1 when none is selected.
            If items(i).isSelected() Then
                Return i
            End If
        Next
        Return -1
    End Function
    Private Sub renumber()
        Dim i As Integer
        For i = 0 To next_item - 1
            ' premutoHandler compares against this text, so selection only works if renumber runs
            ' after every reorder.
            items(i).txtNum.Text = String.Format("{0}", i + 1)
        Next
    End Sub
    Public Sub spostaSuSelected()
        Dim pos As Integer = getSelected()

        ' Row 0 cannot move up; spostaGiuSelected likewise stops at the last row.
        If pos <> -1 And pos <> 0 Then
            spostaSu(pos)
        End If
    End Sub
    Public Sub spostaGiuSelected()
        Dim pos As Integer = getSelected()
        If pos <> -1 And pos <> next_item - 1 Then
            spostaGiu(pos)
        End If
    End Sub
    Public Sub spostaSu(ByVal pos As Integer)
        ' Sposta la riga pos-esima una posizione in alto
        Dim tmp As ucZGATEWAYitem = items(pos)
        Dim tmp_prec As ucZGATEWAYitem = items(pos - 1)
        items(pos - 1) = tmp
        items(pos) = tmp_prec
        Me.renumber()
        Me.Review()

    End Sub
    Public Sub spostaGiu(ByVal pos As Integer)
        ' Sposta la riga pos-esima una posizione in basso
        Dim tmp As ucZGATEWAYitem = items(pos)
        Dim tmp_next As ucZGATEWAYitem = items(pos + 1)
        items(pos + 1) = tmp
        items(pos) = tmp_next
        Me.renumber()
        Me.Review()
    End Sub
    Public Sub removeSelected()
        Dim i As Integer = 0

        ' Se anche lascarta potesse essere selezionata
        ' nell'eliminazione di multipli l'aggiornamento dell'indice deve essere
        ' fatto solo quando i non va incrementato
        While i < next_item
            ' i is advanced only when nothing was removed, because RemoveAT shifts the following
            ' row into slot i.
            If items(i).isSelected() Then
                RemoveATandReview(i)

            Else
                i += 1
            End If
        End While


    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        h = 21
        next_item = 0
    End Sub

    ''' <summary>
    ''' A click on the list's own area deselects every row.
    ''' </summary>
    Private Sub ucZGATEWAYlist_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Dim i As Integer
        For i = 0 To next_item - 1
            items(i).selezionata(False)
        Next
    End Sub

    ''' <summary>
    ''' num is the number text sent by the pressed row; only the row whose txtNum matches ends up
    ''' selected.
    ''' </summary>
    Private Sub premutoHandler(ByVal num As String)
        Dim i As Integer
        For i = 0 To next_item - 1
            If items(i).txtNum.Text = num Then
                items(i).selezionata(True)
            Else
                items(i).selezionata(False)
            End If
        Next
    End Sub

    Protected Overrides Sub OnNotifyMessage(ByVal m As System.Windows.Forms.Message)
        ' Filter out the WM_ERASEBKGND message
        If m.Msg <> &H14 Then
            MyBase.OnNotifyMessage(m)
        End If
    End Sub

    Public Sub modifica(ByVal sel As Integer, ByRef c As clsTCPitem)
        ' Reloads row sel in place with new data and keeps its 1-based number sel+1.
        items(sel).Init(sel + 1, c)

    End Sub

End Class
