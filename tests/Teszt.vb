<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MenuTeszt

    <Fact>
    Public Sub A_menu_megnyilik_a_sajat_ikonjaval()
        ' My.Forms hands back the same default instance to every test while it is open, so the
        ' tests share forms and must not run in parallel.
        Dim f2 = Salamis.My.Forms.Form2
        f2.Show()
        Assert.Equal("Salamis", f2.Text)
        Assert.Equal(Color.FromArgb(0, 0, 128).ToArgb(), f2.Icon.ToBitmap().GetPixel(5, 5).ToArgb())
    End Sub

    <Fact>
    Public Sub Barmelyik_beallitas_engedi_mindket_gombot()
        Dim f2 = Salamis.My.Forms.Form2
        f2.Show()
        Dim rbk = f2.Controls.OfType(Of RadioButton)().ToList()
        ' Each of the 11 settings must enable both game buttons when checked and disable them
        ' again when unchecked.
        Assert.Equal(11, rbk.Count)
        For Each rb In rbk
            rb.Checked = True
            Assert.True(f2.Button1.Enabled And f2.Button2.Enabled, rb.Text)
            rb.Checked = False
            Assert.False(f2.Button1.Enabled Or f2.Button2.Enabled, rb.Text)
        Next
    End Sub
End Class

Public Class JatekTeszt

    ' Checks the setting on the menu and presses "Gép ellen" (1) or "Két játékos" (2), as a player would.
    Private Function indit(ByVal felirat As String, ByVal gomb As Integer) As Salamis.Form1
        Dim f2 = Salamis.My.Forms.Form2
        f2.Show()
        ' Single throws when no radio button, or more than one, carries the caption.
        f2.Controls.OfType(Of RadioButton)().Single(Function(rb) rb.Text = felirat).Checked = True
        If gomb = 1 Then f2.Button1.PerformClick() Else f2.Button2.PerformClick()
        Return Salamis.My.Forms.Form1
    End Function

    ' A click on the cell of board o, through the handler that Form1 joined to it.
    Private Sub katt(ByVal f1 As Salamis.Form1, ByVal o As Integer, ByVal i As Integer, ByVal j As Integer)
        ' Control.OnClick is protected, so it is called through reflection to raise Click and
        ' reach cella_Click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f1.t(o, i, j), {EventArgs.Empty})
    End Sub

    ' How many cells of board o hold a ship (a is h) or have been fired at (a is l).
    Private Function db(ByVal a As Array, ByVal o As Integer) As Integer
        ' Cast flattens the array row by row over (o, i, j), so board o is elements o*100 to
        ' o*100+99; CBool turns a nonzero length or a True shot into True.
        Return a.Cast(Of Object)().Skip(o * 100).Take(100).Count(Function(x) CBool(x))
    End Function

    <Fact>
    Public Sub Gep_ellen_egy_loves_es_a_gep_valaszol()
        Dim f1 = indit("Erősebb - Gyengébb (1)", 1)
        Assert.Equal("Erősebb - Gyengébb (1)", f1.hanyascsekd)
        ' Erősebb covers 4+3+3+2+2+2+1+1+1+1 = 20 cells, Gyengébb 4+3+2+1 = 10.
        Assert.Equal(20, db(f1.h, 0))
        Assert.Equal(10, db(f1.h, 1))
        ' Each ship cell holds its ship's length: 4 x 1 + 3 x 2 x 2 + 2 x 3 x 3 + 4 x 4 on the left.
        Assert.Equal(50, f1.h.Cast(Of Integer)().Take(100).Sum())
        For i = 0 To 9
            For j = 0 To 9
                ' Side 1 fires first, so the left board holds only the images that mutat(0) set:
                ' one for each ship cell.
                Assert.Equal(f1.h(0, i, j) > 0, f1.t(0, i, j).Image IsNot Nothing)
                Assert.Null(f1.t(1, i, j).Image)
            Next
        Next
        katt(f1, 1, 4, 5)
        Dim kep As Bitmap = f1.t(1, 4, 5).Image
        ' The first pixel tells a hit (red tuz) from a miss (light blue lo).
        Assert.Equal(If(f1.h(1, 4, 5) > 0, Color.FromArgb(220, 0, 0), Color.FromArgb(170, 210, 240)).ToArgb(), kep.GetPixel(0, 0).ToArgb())
        ' The computer answers the one shot with one shot of its own at the left board.
        Assert.Equal(1, db(f1.l, 0))
        Assert.Equal(1, db(f1.l, 1))
        katt(f1, 0, 0, 0)
        Assert.Equal(1, db(f1.l, 0))
    End Sub

    <Fact>
    Public Sub Ket_jatekos_felvaltva_lonek()
        Dim f1 = indit("Gyengébb - Gyengébb (1)", 2)
        Assert.Equal(0, f1.t.Cast(Of PictureBox)().Count(Function(p) p.Image IsNot Nothing))
        katt(f1, 1, 0, 0)
        Assert.Equal(2, f1.kor)
        katt(f1, 1, 1, 1)
        ' During side 2's turn, a click on side 2's own right board is ignored.
        Assert.False(f1.l(1, 1, 1))
        katt(f1, 0, 2, 2)
        Assert.True(f1.l(0, 2, 2))
        Assert.Equal(1, f1.kor)
    End Sub

    <Fact>
    Public Sub Ki_lo_eloszor_es_hanyszor()
        Dim f1 = indit("Gyengébb - Gyengébb (2)", 1)
        ' With "(2)" the computer fires its single shot before the player's first turn.
        Assert.Equal(1, db(f1.l, 0))
        f1 = indit("Nagyon nehéz (2)", 1)
        Assert.Equal(10, db(f1.h, 0))
        Assert.Equal(20, db(f1.h, 1))
        ' "Nagyon nehéz (2)" gives side 2 2 + 1 = 3 shots in each turn: 3 at the start, 6 after
        ' one reply.
        Assert.Equal(3, db(f1.l, 0))
        katt(f1, 1, 0, 0)
        Assert.Equal(6, db(f1.l, 0))
    End Sub

    <Fact>
    Public Sub Az_utolso_talalat_veget_vet_a_jateknak()
        Dim f1 = indit("Gyengébb - Gyengébb (1)", 1)
        For i = 0 To 9
            For j = 0 To 9
                If f1.h(1, i, j) > 0 Then katt(f1, 1, i, j)
            Next
        Next
        Assert.True(f1.vege)
        Assert.Equal("Nyert: Te", f1.Label1.Text)
        ' The last hit ends the game before the computer can answer, so 10 hits draw 9 replies,
        ' too few to sink all 10 left ship cells.
        Assert.Equal(9, db(f1.l, 0))
        For i = 0 To 9
            For j = 0 To 9
                Assert.Equal(f1.h(0, i, j) > 0 Or f1.l(0, i, j), f1.t(0, i, j).Image IsNot Nothing)
                If f1.h(1, i, j) = 0 Then katt(f1, 1, i, j)
            Next
        Next
        ' Clicks after the end change nothing, so only the 10 hits are recorded.
        Assert.Equal(10, db(f1.l, 1))
    End Sub

    <Fact>
    Public Sub A_tabla_bezarasa_visszahozza_a_menut()
        Dim f1 = indit("Erősebb - Erősebb (2)", 2)
        Assert.False(Salamis.My.Forms.Form2.Visible)
        f1.Close()
        Assert.True(Salamis.My.Forms.Form2.Visible)
        ' Closing disposes the default instance, so My.Forms builds a new Form1.
        Assert.NotSame(f1, Salamis.My.Forms.Form1)
    End Sub
End Class
