Public Class Form1

    ''' <summary>
    ''' The caption of the setting checked on the menu, such as "Erősebb - Gyengébb (1)". Form2 sets it
    ''' before it calls k1 or k2.
    ''' </summary>
    Public hanyascsekd As String
    ' The cells, ship lengths (0 is water) and shots of both boards: index 0 is side 1's board on the
    ' left, index 1 side 2's on the right.
    Friend t(1, 9, 9) As PictureBox
    Friend h(1, 9, 9) As Integer
    Friend l(1, 9, 9) As Boolean
    ' Ship cells not hit yet on each board.
    Dim maradt(1) As Integer
    ' The side whose turn it is (1 or 2), its shots left in this turn, side 2's shots a turn.
    Friend kor As Integer
    Dim hatra As Integer
    Dim lovesek As Integer
    Dim gep As Boolean
    Friend vege As Boolean
    Dim nev(1) As String
    Dim r As New Random

    ''' <summary>
    ''' Builds the two boards of 10 x 10 cells side by side.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For o = 0 To 1
            For i = 0 To 9
                For j = 0 To 9
                    t(o, i, j) = New PictureBox
                    t(o, i, j).Size = New Size(25, 25)
                    t(o, i, j).Location = New Point(12 + o * 284 + i * 26, 40 + j * 26)
                    t(o, i, j).BackColor = Color.White
                    t(o, i, j).Tag = o * 100 + i * 10 + j
                    AddHandler t(o, i, j).Click, AddressOf cella_Click
                    Controls.Add(t(o, i, j))
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Against the computer: your ships are shown on the left, the computer's hidden on the right.
    ''' </summary>
    Public Sub k1()
        uj(True)
        mutat(0)
        gepLo()
    End Sub

    ''' <summary>
    ''' Two players at one screen: both fleets hidden.
    ''' </summary>
    Public Sub k2()
        uj(False)
    End Sub

    ''' <summary>
    ''' A fresh game from hanyascsekd. "A - B (n)": side 1 has fleet A, side 2 fleet B, side n fires
    ''' first, one shot a turn. "Nagyon nehéz (n)": side 1 has the weaker fleet, side 2 the stronger
    ''' one, fires first and fires n + 1 shots in each of its turns.
    ''' </summary>
    Private Sub uj(ByVal g As Boolean)
        gep = g
        vege = False
        For o = 0 To 1
            For i = 0 To 9
                For j = 0 To 9
                    h(o, i, j) = 0
                    l(o, i, j) = False
                    t(o, i, j).Image = Nothing
                Next
            Next
        Next
        If gep Then nev = {"Te", "A gép"} Else nev = {"1. játékos", "2. játékos"}
        Dim n As Integer = Val(Mid(hanyascsekd, InStr(hanyascsekd, "(") + 1))
        If hanyascsekd Like "Nagyon nehéz*" Then
            elhelyez(0, "Gyengébb")
            elhelyez(1, "Erősebb")
            lovesek = n + 1
            kezd(2)
        Else
            Dim a() As String = Split(Split(hanyascsekd, " (")(0), " - ")
            elhelyez(0, a(0))
            elhelyez(1, a(1))
            lovesek = 1
            kezd(n)
        End If
    End Sub

    ''' <summary>
    ''' Places the fleet f on board o at random: "Erősebb" is four ships of 1, three of 2, two of 3 and
    ''' one of 4 cells, "Gyengébb" one of each length. Each ship lies straight inside the board, and no
    ''' two ships share a cell.
    ''' </summary>
    Private Sub elhelyez(ByVal o As Integer, ByVal f As String)
        Dim hossz() As Integer = {4, 3, 2, 1}
        If f = "Erősebb" Then hossz = {4, 3, 3, 2, 2, 2, 1, 1, 1, 1}
        maradt(o) = 0
        For Each n In hossz
            Dim x, y, dx, dy, m As Integer
            Do
                dx = r.Next(2) : dy = 1 - dx
                x = r.Next(10 - (n - 1) * dx) : y = r.Next(10 - (n - 1) * dy)
                For m = 0 To n - 1
                    If h(o, x + m * dx, y + m * dy) > 0 Then Exit For
                Next
            Loop Until m = n
            For m = 0 To n - 1
                h(o, x + m * dx, y + m * dy) = n
            Next
            maradt(o) += n
        Next
    End Sub

    Private Sub kezd(ByVal k As Integer)
        kor = k
        hatra = IIf(k = 2, lovesek, 1)
        Label1.Text = "Következik: " & nev(k - 1)
    End Sub

    ''' <summary>
    ''' Side 1 fires at the right board, side 2 at the left one. A cell fired at before, a click on the
    ''' board of the side whose turn it is, or any click after the end does nothing.
    ''' </summary>
    Private Sub cella_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim o As Integer = sender.Tag \ 100
        Dim i As Integer = sender.Tag \ 10 Mod 10
        Dim j As Integer = sender.Tag Mod 10
        If vege Or o = kor - 1 Or l(o, i, j) Then Exit Sub
        loves(o, i, j)
        gepLo()
    End Sub

    ''' <summary>
    ''' Against the computer, side 2's shots of the turn go to random cells of the left board that it
    ''' has not fired at before.
    ''' </summary>
    Private Sub gepLo()
        Dim i, j As Integer
        Do While gep And kor = 2 And Not vege
            Do
                i = r.Next(10) : j = r.Next(10)
            Loop While l(0, i, j)
            loves(0, i, j)
        Loop
    End Sub

    ''' <summary>
    ''' One shot at a cell of board o: tuz on a ship, lo on water. When the last ship cell of board o is
    ''' hit, the other side has won and every ship is shown.
    ''' </summary>
    Private Sub loves(ByVal o As Integer, ByVal i As Integer, ByVal j As Integer)
        l(o, i, j) = True
        If h(o, i, j) > 0 Then
            t(o, i, j).Image = My.Resources.tuz
            maradt(o) -= 1
        Else
            t(o, i, j).Image = My.Resources.lo
        End If
        If maradt(o) = 0 Then
            vege = True
            Label1.Text = "Nyert: " & nev(1 - o)
            mutat(0)
            mutat(1)
        Else
            hatra -= 1
            If hatra = 0 Then kezd(3 - kor)
        End If
    End Sub

    ''' <summary>
    ''' Shows the ships of board o that are not hit: hajoN on the left board, hajoNa on the right.
    ''' </summary>
    Private Sub mutat(ByVal o As Integer)
        For i = 0 To 9
            For j = 0 To 9
                If h(o, i, j) > 0 And Not l(o, i, j) Then t(o, i, j).Image = My.Resources.ResourceManager.GetObject("hajo" & h(o, i, j) & IIf(o = 1, "a", ""))
            Next
        Next
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form2.Show()
    End Sub
End Class
