''' <summary>
''' Each test shows a frmGioco, as the program does, and plays it through its own tiles.
''' </summary>
Public Class FrmGiocoTests

    ''' <summary>
    ''' The left and top edges of the four columns and rows: margine = 25, then a cell every 60 pixels.
    ''' </summary>
    Private Shared ReadOnly Celle As Integer() = {25, 85, 145, 205}

    Private Shared ReadOnly CampoVuota As FieldInfo = GetType(frmGioco).GetField("casellaVuota", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Shared Function Gioco() As frmGioco
        Dim form As New frmGioco()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Tessere(form As frmGioco) As List(Of Button)
        Return Enumerable.Range(1, 15).Select(Function(n) CType(form.Controls("Button" & n), Button)).ToList()
    End Function

    ''' <summary>
    ''' Checks that the fifteen tiles stand on fifteen distinct cells, that casellaVuota is the one
    ''' left, and that the order can be solved: the parity of the whole arrangement, the free cell
    ''' counted as tile 16, must equal the parity of the free cell's distance from the bottom right.
    ''' </summary>
    Private Shared Sub VerificaMescolata(form As frmGioco)
        Dim tessera(15) As Integer
        Dim inversioni As Integer

        For Each b In Tessere(form)
            Assert.Contains(b.Location.X, Celle)
            Assert.Contains(b.Location.Y, Celle)
            Dim cella = Array.IndexOf(Celle, b.Location.X) + 4 * Array.IndexOf(Celle, b.Location.Y)
            Assert.Equal(0, tessera(cella))
            tessera(cella) = CInt(b.Name.Substring(6))
        Next
        Dim vuota = Array.IndexOf(tessera, 0)
        Assert.Equal(New Point(Celle(vuota Mod 4), Celle(vuota \ 4)), CampoVuota.GetValue(form))

        tessera(vuota) = 16
        For i = 0 To 15
            For j = i + 1 To 15
                If tessera(i) > tessera(j) Then inversioni += 1
            Next
        Next
        Assert.Equal(0, (inversioni + 3 - vuota Mod 4 + 3 - vuota \ 4) Mod 2)
    End Sub

    ''' <summary>
    ''' Sets tiles 1 to 14 in place, tile 15 in the bottom-right cell and the free cell beside it,
    ''' then wins with a click on tile 15.
    ''' </summary>
    Private Shared Sub Vinci(form As frmGioco)
        Dim pulsanti = Tessere(form)

        pulsanti(14).Location = New Point(205, 205)
        For n = 0 To 13
            pulsanti(n).Location = New Point(Celle(n Mod 4), Celle(n \ 4))
        Next
        CampoVuota.SetValue(form, New Point(145, 205))
        Assert.True(pulsanti.All(Function(b) b.Enabled))
        pulsanti(14).PerformClick()
    End Sub

    <Fact>
    Public Sub LoadMescolaLeTessereInUnOrdineRisolvibile()
        Using form = Gioco()
            VerificaMescolata(form)

            ' Half of all shuffles need the parity fix, so twenty more deals leave no bad one unseen.
            Dim genera = GetType(frmGioco).GetMethod("GeneraSequenza", BindingFlags.NonPublic Or BindingFlags.Instance)
            For i = 1 To 20
                genera.Invoke(form, Nothing)
                VerificaMescolata(form)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UnClicSpostaSoloUnaTesseraAccantoAllaCasellaVuota()
        Using form = Gioco()
            Dim pulsanti = Tessere(form)
            Dim vuota As Point = CampoVuota.GetValue(form)
            Dim accanto = pulsanti.First(Function(b) Math.Abs(b.Left - vuota.X) + Math.Abs(b.Top - vuota.Y) = 60)
            Dim origine = accanto.Location

            accanto.PerformClick()
            Assert.Equal(vuota, accanto.Location)
            Assert.Equal(origine, CampoVuota.GetValue(form))

            ' A tile on the diagonal, or two cells away in the same row, stays where it is.
            Dim prima = pulsanti.Select(Function(b) b.Location).ToList()
            pulsanti.First(Function(b) Math.Abs(b.Left - origine.X) = 60 AndAlso Math.Abs(b.Top - origine.Y) = 60).PerformClick()
            pulsanti.First(Function(b) Math.Abs(b.Left - origine.X) = 120 AndAlso b.Top = origine.Y).PerformClick()
            Assert.Equal(prima, pulsanti.Select(Function(b) b.Location).ToList())

            ' The tile just moved is next to the new free cell, so it slides back.
            accanto.PerformClick()
            Assert.Equal(origine, accanto.Location)
        End Using
    End Sub

    <Fact>
    Public Sub LeTessereInOrdineMostranoYouWinEBloccanoIlGioco()
        Using form = Gioco()
            Dim pulsanti = Tessere(form)

            Vinci(form)

            Assert.Equal("You", pulsanti(0).Text & pulsanti(1).Text & pulsanti(2).Text)
            Assert.Equal("Win", pulsanti(9).Text & pulsanti(10).Text & pulsanti(11).Text)
            Assert.Equal(Color.Orange, pulsanti(0).BackColor)
            Assert.True(pulsanti.All(Function(b) Not b.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub TrascinareLaCorniceSpostaLaFinestra()
        Using form = Gioco()
            Dim inizio = form.Location
            Dim mouse = Sub(evento As String) GetType(Control).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})

            Cursor.Position = inizio + New Size(10, 10)
            mouse("OnMouseDown")
            Cursor.Position = inizio + New Size(60, 40)
            mouse("OnMouseMove")
            Assert.Equal(inizio + New Size(50, 30), form.Location)

            ' Once the button is up, the window no longer follows the cursor.
            mouse("OnMouseUp")
            Cursor.Position = inizio + New Size(100, 100)
            mouse("OnMouseMove")
            Assert.Equal(inizio + New Size(50, 30), form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub SceglieUnaTastieraDopoLaVittoriaEGiocaAncora()
        Using form = Gioco()
            Dim pulsanti = Tessere(form)

            Vinci(form)
            form.ContextMenuStrip.Items(1).PerformClick()

            Assert.Equal(Color.Tan, form.BackColor)
            Assert.True(pulsanti.All(Function(b) b.Text = "" AndAlso b.Enabled AndAlso b.BackgroundImage IsNot Nothing))
            VerificaMescolata(form)
            Assert.True(Enumerable.Range(0, 15).Any(Function(n) pulsanti(n).Location <> New Point(Celle(n Mod 4), Celle(n \ 4))))
        End Using
    End Sub

End Class
