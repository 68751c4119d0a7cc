''' <summary>
''' Runs a fifteen-tile sliding puzzle. Button1 to Button15 are the tiles, and their Location values
''' are the only record of the board, apart from casellaVuota, which holds the free cell.
''' GeneraSequenza deals a solvable order at load and whenever a tile set is chosen from the context
''' menu, and Button_Click then swaps a clicked neighbour with the gap. Every tile move raises
''' Btn_LocationChanged, which plays a click sound outside a deal and calls HaiVinto to test for the
''' solved layout and lock the board. The remaining methods apply the tile and frame pictures and
''' let the form be dragged by its background.
''' </summary>
Public Class frmGioco

    ''' <summary>
    ''' Top-left corner of the cell that has no tile. Button_Click compares tiles against it and
    ''' trades places with it, so it must match the one posizioneCasella point that no button
    ''' occupies.
    ''' </summary>
    Dim casellaVuota As Point
    ''' <summary>
    ''' This is the left and top margin of the 4x4 grid. Tiles are 60 pixels square and laid edge to
    ''' edge, so cells start at margine, margine+60, margine+120 and margine+180.
    ''' </summary>
    Dim margine As Integer = 25
    ''' <summary>
    ''' Set by a left press on the form's own surface and cleared on release. While it is set, mouse
    ''' moves drag the window.
    ''' </summary>
    Dim mousePremuto As Boolean = False
    ''' <summary>
    ''' True while GeneraSequenza places the tiles, so the LocationChanged handler stays silent for
    ''' those moves. It starts True and is cleared at the end of every deal.
    ''' </summary>
    Dim chkStart As Boolean = True
    ''' <summary>
    ''' Offset from the cursor to the form's top-left corner, in screen coordinates, taken at mouse
    ''' press.
    ''' </summary>
    Dim diff As Point
    ''' <summary>
    ''' Selected tile set, 1 to 6 in SceltaTastiera's order. It stays 0 until a menu choice, and 0
    ''' matches no case, so the first game uses the designer's images.
    ''' </summary>
    Dim tastiera As Integer
    ''' <summary>
    ''' Top-left point of each of the 16 cells in reading order, filled by GeneraSequenza, so index
    ''' = row * 4 + column.
    ''' </summary>
    Private posizioneCasella(15) As Point

    ''' <summary>
    ''' MouseDown and the tile clicks are wired here by hand, while the other events use Handles
    ''' clauses. All fifteen tiles share one click handler, which finds the tile through sender.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
        AddHandler Button1.Click, AddressOf Button_Click
        AddHandler Button2.Click, AddressOf Button_Click
        AddHandler Button3.Click, AddressOf Button_Click
        AddHandler Button4.Click, AddressOf Button_Click
        AddHandler Button5.Click, AddressOf Button_Click
        AddHandler Button6.Click, AddressOf Button_Click
        AddHandler Button7.Click, AddressOf Button_Click
        AddHandler Button8.Click, AddressOf Button_Click
        AddHandler Button9.Click, AddressOf Button_Click
        AddHandler Button10.Click, AddressOf Button_Click
        AddHandler Button11.Click, AddressOf Button_Click
        AddHandler Button12.Click, AddressOf Button_Click
        AddHandler Button13.Click, AddressOf Button_Click
        AddHandler Button14.Click, AddressOf Button_Click
        AddHandler Button15.Click, AddressOf Button_Click
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GeneraSequenza()

    End Sub

    ''' <summary>
    ''' Deals the fifteen tiles over the sixteen cells in a random order that can be solved. The
    ''' cell left over becomes casellaVuota.
    ''' </summary>
    Private Sub GeneraSequenza()
        Dim generatore As New Random()
        Dim cella(15) As Integer
        Dim i, j, scambio, inversioni As Integer

        ' Raised before any tile moves, so the LocationChanged events of the deal make no sound.
        chkStart = True

        For i = 0 To 15
            ' Cell i sits at column i Mod 4 and row i \ 4. For example, cell 6 is column 2, row 1,
            ' at (145, 85).
            posizioneCasella(i) = New Point(margine + 60 * (i Mod 4), margine + 60 * (i \ 4))
            cella(i) = i
        Next

        ' cella(n) is the cell of tile n+1, and cella(15) is the free cell.
        For i = 15 To 1 Step -1
            ' Random.Next(i + 1) returns 0 to i inclusive, so a position may keep its own value.
            ' This Fisher-Yates shuffle gives each of the 16! orders the same chance.
            j = generatore.Next(i + 1)
            scambio = cella(i)
            cella(i) = cella(j)
            cella(j) = scambio
        Next

        ' Half of all orders cannot be solved. With four columns, an order can be solved when the
        ' inversions plus the row of the free cell (0 at the top) make an odd number. Swapping the
        ' cells of tiles 1 and 2 flips the parity of the inversions, so a lost order becomes one that
        ' can be solved.
        For i = 0 To 14
            ' Only the 15 tiles are counted. The free cell in cella(15) is left out of the
            ' inversions.
            For j = i + 1 To 14
                If cella(i) > cella(j) Then inversioni += 1
            Next
        Next
        ' Example: 5 inversions with the free cell at 14 (row 3) give 8, which is even, so tiles 1
        ' and 2 trade cells. Swapping two neighbours in the sequence changes the inversions by
        ' exactly one, so the sum becomes odd.
        If (inversioni + cella(15) \ 4) Mod 2 = 0 Then
            scambio = cella(0)
            cella(0) = cella(1)
            cella(1) = scambio
        End If

        For i = 0 To 14
            ' Tiles are looked up by name, so the buttons must keep the names Button1 to Button15.
            ' Each move raises Btn_LocationChanged, which runs HaiVinto but stays silent while
            ' chkStart is set.
            Me.Controls("Button" & (i + 1)).Location = posizioneCasella(cella(i))
        Next
        casellaVuota = posizioneCasella(cella(15))

        ' From here on, each tile move plays the click sound.
        chkStart = False

    End Sub

    ''' <summary>
    ''' A tile one cell away from the free cell, in the same row or column, slides into it.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is one of the fifteen tiles, the only sources wired to this handler.
        Dim pulsante As Button = sender
        ' Point is a structure, so this keeps the old spot after Location changes below.
        Dim posizione As Point = pulsante.Location

        ' Sum of the horizontal and vertical distances. Exactly one cell (60) means a direct
        ' neighbour. Example: a tile at (85, 25) and the gap at (85, 85) give 0 + 60 = 60, while a
        ' diagonal neighbour gives 120.
        If Math.Abs(posizione.X - casellaVuota.X) + Math.Abs(posizione.Y - casellaVuota.Y) = 60 Then
            ' The tile and the gap trade places. Moving the button raises LocationChanged, so the
            ' click sound and the win test follow each successful move.
            pulsante.Location = casellaVuota
            casellaVuota = posizione
        Else
            ' A tile that is not next to the gap stays put, and a warning sound plays without
            ' blocking.
            My.Computer.Audio.Play(My.Resources.errore, AudioPlayMode.Background)
        End If

    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            mousePremuto = True
            ' Form corner minus cursor, both in screen coordinates. Example: a form at (100, 100)
            ' and a cursor at (150, 120) give (-50, -20).
            diff = New Point(Me.Left - MousePosition.X, Me.Top - MousePosition.Y)
        End If

    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim curPos As Point

        ' Both the held left button and the flag are needed. The flag is set only by the form's
        ' own MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left And mousePremuto Then

            curPos = MousePosition
            ' Adding the offset keeps the grab point under the cursor. With diff (-50, -20), a
            ' cursor at (200, 170) puts the form at (150, 150).
            curPos.Offset(diff.X, diff.Y)
            Me.Location = curPos

        End If

    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Ends the drag, so later moves with the button up do nothing.
        mousePremuto = False
    End Sub

    ''' <summary>
    ''' Runs after every tile move, including those of a deal, and does nothing unless all fifteen
    ''' tiles are home.
    ''' </summary>
    Private Sub HaiVinto()

        ' A tile n (1 to 15) is in place when it sits at column (n-1) Mod 4 and row (n-1) \ 4, at
        ' (margine + 60*column, margine + 60*row). For example, Button10 is at column 1, row 2, so it
        ' must be at (85, 145). The bottom-right cell is left for the gap, so it is never tested.
        If (Button1.Location = New Point(margine, margine) AndAlso Button2.Location = New Point(margine + 60, margine) AndAlso Button3.Location = New Point(margine + 120, margine) AndAlso Button4.Location = New Point(margine + 180, margine) AndAlso Button5.Location = New Point(margine, margine + 60) AndAlso Button6.Location = New Point(margine + 60, margine + 60) AndAlso Button7.Location = New Point(margine + 120, margine + 60) AndAlso Button8.Location = New Point(margine + 180, margine + 60) AndAlso Button9.Location = New Point(margine, margine + 120) AndAlso Button10.Location = New Point(margine + 60, margine + 120) AndAlso Button11.Location = New Point(margine + 120, margine + 120) AndAlso Button12.Location = New Point(margine + 180, margine + 120) AndAlso Button13.Location = New Point(margine, margine + 180) AndAlso Button14.Location = New Point(margine + 60, margine + 180) AndAlso Button15.Location = New Point(margine + 120, margine + 180)) Then

            ' Images are removed from the six tiles that spell the message, so the orange colour
            ' and letters show. The chosen set's pictures come back only through SceltaTastiera.
            Button1.BackgroundImage = Nothing
            Button2.BackgroundImage = Nothing
            Button3.BackgroundImage = Nothing
            Button10.BackgroundImage = Nothing
            Button11.BackgroundImage = Nothing
            Button12.BackgroundImage = Nothing

            Button1.BackColor = Color.Orange
            Button2.BackColor = Color.Orange
            Button3.BackColor = Color.Orange
            Button10.BackColor = Color.Orange
            Button11.BackColor = Color.Orange
            Button12.BackColor = Color.Orange

            ' The letters read across row 0 (tiles 1 to 3) and row 2 (tiles 10 to 12).
            Button1.Text = "Y"
            Button2.Text = "o"
            Button3.Text = "u"
            Button10.Text = "W"
            Button11.Text = "i"
            Button12.Text = "n"

            My.Computer.Audio.Play(My.Resources.Campanelli, AudioPlayMode.Background)

            Dim pulsante As Button

            ' Every control in the form's collection is disabled, which stops tile clicks until
            ' Tastiera_Click enables them again.
            For Each pulsante In Me.Controls
                pulsante.Enabled = False
            Next

        End If

    End Sub

    Private Sub SceltaTastiera()

        ' Values outside 1 to 6, such as the initial 0, leave the current pictures unchanged.
        Select Case tastiera

            Case 1
                AvorioWenge()
            Case 2
                EbanoAbete()
            Case 3
                CastagnoCastagno()
            Case 4
                NoceAbete()
            Case 5
                PalissandroAbete()
            Case 6
                CastagnoAbete()
        End Select

    End Sub

    ''' <summary>
    ''' Clears the win letters. The tile pictures come back through SceltaTastiera, which
    ''' Tastiera_Click calls next.
    ''' </summary>
    Private Sub ResetYouWin()

        Button1.Text = ""
        Button2.Text = ""
        Button3.Text = ""
        Button10.Text = ""
        Button11.Text = ""
        Button12.Text = ""
    End Sub

    ''' <summary>
    ''' The context menu lists the tile sets in SceltaTastiera's order. Choosing one starts a new
    ''' game with that set, also after a win has locked the board.
    ''' </summary>
    Private Sub Tastiera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AvorioWengeToolStripMenuItem.Click, EbanoAbeteToolStripMenuItem.Click, CastagnoCastagnoToolStripMenuItem.Click, NoceAbeteToolStripMenuItem.Click, PalissandroAbeteToolStripMenuItem.Click, CastagnoAbeteToolStripMenuItem.Click
        Dim pulsante As Button

        ' IndexOf counts every item in the strip, so an item or separator placed before the six
        ' sets would shift these numbers.
        tastiera = ContextMenuStrip1.Items.IndexOf(sender) + 1
        ResetYouWin()
        ' The set is applied before the deal, which restores the pictures that a win removed.
        SceltaTastiera()
        For Each pulsante In Me.Controls
            ' Undoes the lock that HaiVinto sets on a win.
            pulsante.Enabled = True
        Next
        ' Dealing last means the board is laid out with the new pictures already in place.
        GeneraSequenza()

    End Sub

    ''' <summary>
    ''' All fifteen tiles report here whenever their Location changes, whether by a click or by a
    ''' deal.
    ''' </summary>
    Private Sub Btn_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.LocationChanged, Button10.LocationChanged, Button9.LocationChanged, Button8.LocationChanged, Button7.LocationChanged, Button6.LocationChanged, Button5.LocationChanged, Button4.LocationChanged, Button3.LocationChanged, Button2.LocationChanged, Button14.LocationChanged, Button13.LocationChanged, Button12.LocationChanged, Button11.LocationChanged, Button1.LocationChanged

        ' The sound is skipped while GeneraSequenza is placing tiles.
        If Not chkStart Then
            My.Computer.Audio.Play(My.Resources.clac, AudioPlayMode.Background)

        End If
        ' The win test runs after every move, so a solving click is caught at once.
        HaiVinto()

    End Sub

    ''' <summary>
    ''' Each set method sets the form's colour and frame picture and gives tile n its picture number
    ''' n, so the pictures line up with HaiVinto's home cells.
    ''' </summary>
    Private Sub AvorioWenge()

        Me.BackColor = Color.FromArgb(64, 0, 0)
        Me.BackgroundImage = My.Resources.cornice_wenge
        Button1.BackgroundImage = My.Resources.avorio1
        Button2.BackgroundImage = My.Resources.avorio2
        Button3.BackgroundImage = My.Resources.avorio3
        Button4.BackgroundImage = My.Resources.avorio4
        Button5.BackgroundImage = My.Resources.avorio5
        Button6.BackgroundImage = My.Resources.avorio6
        Button7.BackgroundImage = My.Resources.avorio7
        Button8.BackgroundImage = My.Resources.avorio8
        Button9.BackgroundImage = My.Resources.avorio9
        Button10.BackgroundImage = My.Resources.avorio10
        Button11.BackgroundImage = My.Resources.avorio11
        Button12.BackgroundImage = My.Resources.avorio12
        Button13.BackgroundImage = My.Resources.avorio13
        Button14.BackgroundImage = My.Resources.avorio14
        Button15.BackgroundImage = My.Resources.avorio15

    End Sub

    ''' <summary>
    ''' Uses the same frame and colour as NoceAbete, PalissandroAbete and CastagnoAbete. Only the
    ''' tile pictures differ.
    ''' </summary>
    Private Sub EbanoAbete()

        Me.BackColor = Color.Tan
        Me.BackgroundImage = My.Resources.cornice_abete2
        Button1.BackgroundImage = My.Resources.ebano1
        Button2.BackgroundImage = My.Resources.ebano2
        Button3.BackgroundImage = My.Resources.ebano3
        Button4.BackgroundImage = My.Resources.ebano4
        Button5.BackgroundImage = My.Resources.ebano5
        Button6.BackgroundImage = My.Resources.ebano6
        Button7.BackgroundImage = My.Resources.ebano7
        Button8.BackgroundImage = My.Resources.ebano8
        Button9.BackgroundImage = My.Resources.ebano9
        Button10.BackgroundImage = My.Resources.ebano10
        Button11.BackgroundImage = My.Resources.ebano11
        Button12.BackgroundImage = My.Resources.ebano12
        Button13.BackgroundImage = My.Resources.ebano13
        Button14.BackgroundImage = My.Resources.ebano14
        Button15.BackgroundImage = My.Resources.ebano15

    End Sub

    ''' <summary>
    ''' The only set that pairs the legno tiles with the legno frame and a BurlyWood background.
    ''' </summary>
    Private Sub CastagnoCastagno()

        Me.BackColor = Color.BurlyWood
        Me.BackgroundImage = My.Resources.cornice_legno
        Button1.BackgroundImage = My.Resources.legno1
        Button2.BackgroundImage = My.Resources.legno2
        Button3.BackgroundImage = My.Resources.legno3
        Button4.BackgroundImage = My.Resources.legno4
        Button5.BackgroundImage = My.Resources.legno5
        Button6.BackgroundImage = My.Resources.legno6
        Button7.BackgroundImage = My.Resources.legno7
        Button8.BackgroundImage = My.Resources.legno8
        Button9.BackgroundImage = My.Resources.legno9
        Button10.BackgroundImage = My.Resources.legno10
        Button11.BackgroundImage = My.Resources.legno11
        Button12.BackgroundImage = My.Resources.legno12
        Button13.BackgroundImage = My.Resources.legno13
        Button14.BackgroundImage = My.Resources.legno14
        Button15.BackgroundImage = My.Resources.legno15

    End Sub

    Private Sub NoceAbete()

        Me.BackColor = Color.Tan
        Me.BackgroundImage = My.Resources.cornice_abete2
        Button1.BackgroundImage = My.Resources.noce1
        Button2.BackgroundImage = My.Resources.noce2
        Button3.BackgroundImage = My.Resources.noce3
        Button4.BackgroundImage = My.Resources.noce4
        Button5.BackgroundImage = My.Resources.noce5
        Button6.BackgroundImage = My.Resources.noce6
        Button7.BackgroundImage = My.Resources.noce7
        Button8.BackgroundImage = My.Resources.noce8
        Button9.BackgroundImage = My.Resources.noce9
        Button10.BackgroundImage = My.Resources.noce10
        Button11.BackgroundImage = My.Resources.noce11
        Button12.BackgroundImage = My.Resources.noce12
        Button13.BackgroundImage = My.Resources.noce13
        Button14.BackgroundImage = My.Resources.noce14
        Button15.BackgroundImage = My.Resources.noce15

    End Sub

    Private Sub PalissandroAbete()

        Me.BackColor = Color.Tan
        Me.BackgroundImage = My.Resources.cornice_abete2
        Button1.BackgroundImage = My.Resources.palissandro1
        Button2.BackgroundImage = My.Resources.palissandro2
        Button3.BackgroundImage = My.Resources.palissandro3
        Button4.BackgroundImage = My.Resources.palissandro4
        Button5.BackgroundImage = My.Resources.palissandro5
        Button6.BackgroundImage = My.Resources.palissandro6
        Button7.BackgroundImage = My.Resources.palissandro7
        Button8.BackgroundImage = My.Resources.palissandro8
        Button9.BackgroundImage = My.Resources.palissandro9
        Button10.BackgroundImage = My.Resources.palissandro10
        Button11.BackgroundImage = My.Resources.palissandro11
        Button12.BackgroundImage = My.Resources.palissandro12
        Button13.BackgroundImage = My.Resources.palissandro13
        Button14.BackgroundImage = My.Resources.palissandro14
        Button15.BackgroundImage = My.Resources.palissandro15

    End Sub

    ''' <summary>
    ''' Uses the same legno tile pictures as CastagnoCastagno, but on the abete frame and a Tan
    ''' background.
    ''' </summary>
    Private Sub CastagnoAbete()

        Me.BackColor = Color.Tan
        Me.BackgroundImage = My.Resources.cornice_abete2
        Button1.BackgroundImage = My.Resources.legno1
        Button2.BackgroundImage = My.Resources.legno2
        Button3.BackgroundImage = My.Resources.legno3
        Button4.BackgroundImage = My.Resources.legno4
        Button5.BackgroundImage = My.Resources.legno5
        Button6.BackgroundImage = My.Resources.legno6
        Button7.BackgroundImage = My.Resources.legno7
        Button8.BackgroundImage = My.Resources.legno8
        Button9.BackgroundImage = My.Resources.legno9
        Button10.BackgroundImage = My.Resources.legno10
        Button11.BackgroundImage = My.Resources.legno11
        Button12.BackgroundImage = My.Resources.legno12
        Button13.BackgroundImage = My.Resources.legno13
        Button14.BackgroundImage = My.Resources.legno14
        Button15.BackgroundImage = My.Resources.legno15

    End Sub


End Class
