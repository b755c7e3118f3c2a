' Draws one page of an Ostwald colour atlas: a rhombus grid, the chosen hue's patches in the left
' triangle, the patches of the hue twelve steps away mirrored in the right triangle, and eight
' greys on the shared vertical edge. Load maps the designer labels into arrays, paints the grid
' into a bitmap, creates hidden PictureBoxes at the cell centres and fetches the reference white,
' then fills every patch through CVC.Ostwald. Each patch is shown filled, outlined only or hidden.
' A click on a filled patch gets its array indices back from the control name and opens a
' CVC.frmColor window with that patch's stored XYZ. A second scroll bar tints the form background
' with a grey scaled from the reference white.
Option Explicit On
Imports System.Math

Public Class frmOstwaldAtlas

    ''' <summary>
    ''' Hue patches, 7 x 7 after ImpostaCaselle and indexed (black index, colour step). Each element
    ''' keeps its PictureBox plus the XYZ, name and faked flag last written by OSTW, which the click
    ''' handlers read back.
    ''' </summary>
    Private OP(,) As struct_Patch
    ''' <summary>
    ''' The eight greys, sized 8 x 1, so the second index is always 0.
    ''' </summary>
    Private OPT(,) As struct_Patch
    ''' <summary>
    ''' Same layout and positions as OP, mirrored to the right and filled from the complementary hue
    ''' number.
    ''' </summary>
    Private OPCompl(,) As struct_Patch
    ''' <summary>
    ''' Set once by CalcolaBiancoIlluminante. It is used for the grey background and is passed to
    ''' every detail window.
    ''' </summary>
    Private ORW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' RGBFactor for the reference white, passed back into ConvertXYZToRGBMonitor when the grey
    ''' background is computed.
    ''' </summary>
    Private rgbfct As Single
    ''' <summary>
    ''' Sized to the form as it is when Load runs. Every Paint copies it to the form.
    ''' </summary>
    Private BMPAxis As Bitmap
    Private BGGrigio As Color
    Private px, py As Single
    Private LValueOSTW As Integer 'hue drawn by the last OSTW

    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As CVC.ColorSpace.struct_XYZ
        ''' <summary>
        ''' When true, clicking the patch opens nothing.
        ''' </summary>
        Dim Fakedv As Boolean
        Dim sName As String
        Dim Complementary As Boolean
    End Structure

    ''' <summary>
    ''' Filled by PreparaLabels and moved under their patches by ImpostaCaselle. lblC and lblCCompl
    ''' are indexed (colour step, black index), the reverse of OP.
    ''' </summary>
    Dim lblG(8) As Label
    Dim lblC(8, 8) As Label
    Dim lblCCompl(8, 8) As Label
    ''' <summary>
    ''' Stays false until Load has set ORW and rgbfct, so LabelGrigio_TextChanged ignores any text
    ''' change that happens before that.
    ''' </summary>
    Private INIZIO As Boolean
    ''' <summary>
    ''' Patch size in pixels. Half of it is subtracted to centre a patch on its cell.
    ''' </summary>
    Private Const Larghezza As Integer = 24
    Private Const Altezza As Integer = 24
    ''' <summary>
    ''' Length of the grey edge from top vertex to bottom vertex. The side apexes lie sqrt(3)/2 *
    ''' 500, about 433 px, to either side at half height. With StartX = -50 the edge is at x = 450
    ''' and the left apex is at about x = 17.
    ''' </summary>
    Private Const Lside As Integer = 500
    Private Const StartX As Integer = -50
    Private Const StartY As Integer = 20

    Dim PatchGreyName() As String = {"a", "c", "e", "g", "i", "l", "n", "p"}
    ''' <summary>
    ''' Entry (c, C1) joins PatchGreyName(c + C1 + 1) with PatchGreyName(C1). For example, (2, 3)
    ''' gives "n" (index 6) and "g" (index 3), which is "ng". Cells where c + C1 + 1 would pass
    ''' index 7 are blank.
    ''' </summary>
    Dim PatchColorName(,) As String = _
                            {{"ca", "ec", "ge", "ig", "li", "nl", "pn"}, _
                             {"ea", "gc", "ie", "lg", "ni", "pl", ""}, _
                             {"ga", "ic", "le", "ng", "pi", "", ""}, _
                             {"ia", "lc", "ne", "pg", "", "", ""}, _
                             {"la", "nc", "pe", "", "", "", ""}, _
                             {"na", "pc", "", "", "", "", ""}, _
                             {"pa", "", "", "", "", "", ""}}

    ''' <summary>
    ''' The order of the calls matters. ImpostaCaselle moves labels that PreparaLabels must already
    ''' have mapped, and OSTW needs the PictureBoxes that ImpostaCaselle creates.
    ''' </summary>
    Private Sub frmOstwaldAtlas_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles MyBase.Load

        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        Call PreparaLabels()
        Call PreparaAssi()
        Call ImpostaCaselle()
        Call CalcolaBiancoIlluminante()

        ' Set only after CalcolaBiancoIlluminante, because the grey background code reads ORW and
        ' rgbfct.
        INIZIO = True
        ' First fill of the atlas, using the hue scroll bar's value from the designer.
        Call ButtonCalcola_Click(Me, e)

    End Sub

    ''' <summary>
    ''' Repaints only the grid bitmap. The patches and labels are child controls and draw themselves
    ''' on top of it.
    ''' </summary>
    Private Sub frmOstwaldAtlas_Paint(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
                Me.Paint

        Dim g As Graphics = e.Graphics

        g.DrawImage(BMPAxis, 0, 0)

    End Sub

    ''' <summary>
    ''' Loads the "CIE '31" / "C" reference white and derives the monitor RGB factor from its XYZ.
    ''' </summary>
    Private Sub CalcolaBiancoIlluminante()

        ORW = CVC.ReferenceWhite.ReferenceWhite("CIE '31", "C")
        ' The background keeps this colour until the grey scroll bar is moved.
        Me.BackColor = ORW.ColorRW

        rgbfct = CVC.ColorSpace.RGBFactor("CIE '31", _
                            ORW.CIEColorSystems.XYZ.X, _
                            ORW.CIEColorSystems.XYZ.Y, _
                            ORW.CIEColorSystems.XYZ.Z)

    End Sub

    ''' <summary>
    ''' Maps the designer labels into arrays so that ImpostaCaselle can place them by index. Only
    ''' indices 0 to 7 and 0 to 6 are filled.
    ''' </summary>
    Private Sub PreparaLabels()

        lblG(0) = lblG0
        lblG(1) = lblG1
        lblG(2) = lblG2
        lblG(3) = lblG3
        lblG(4) = lblG4
        lblG(5) = lblG5
        lblG(6) = lblG6
        lblG(7) = lblG7

        lblC(0, 0) = lblC00
        lblC(0, 1) = lblC01
        lblC(0, 2) = lblC02
        lblC(0, 3) = lblC03
        lblC(0, 4) = lblC04
        lblC(0, 5) = lblC05
        lblC(0, 6) = lblC06
        lblC(1, 0) = lblC10
        lblC(1, 1) = lblC11
        lblC(1, 2) = lblC12
        lblC(1, 3) = lblC13
        lblC(1, 4) = lblC14
        lblC(1, 5) = lblC15
        lblC(1, 6) = lblC16
        lblC(2, 0) = lblC20
        lblC(2, 1) = lblC21
        lblC(2, 2) = lblC22
        lblC(2, 3) = lblC23
        lblC(2, 4) = lblC24
        lblC(2, 5) = lblC25
        lblC(2, 6) = lblC26
        lblC(3, 0) = lblC30
        lblC(3, 1) = lblC31
        lblC(3, 2) = lblC32
        lblC(3, 3) = lblC33
        lblC(3, 4) = lblC34
        lblC(3, 5) = lblC35
        lblC(3, 6) = lblC36
        lblC(4, 0) = lblC40
        lblC(4, 1) = lblC41
        lblC(4, 2) = lblC42
        lblC(4, 3) = lblC43
        lblC(4, 4) = lblC44
        lblC(4, 5) = lblC45
        lblC(4, 6) = lblC46
        lblC(5, 0) = lblC50
        lblC(5, 1) = lblC51
        lblC(5, 2) = lblC52
        lblC(5, 3) = lblC53
        lblC(5, 4) = lblC54
        lblC(5, 5) = lblC55
        lblC(5, 6) = lblC56
        lblC(6, 0) = lblC60
        lblC(6, 1) = lblC61
        lblC(6, 2) = lblC62
        lblC(6, 3) = lblC63
        lblC(6, 4) = lblC64
        lblC(6, 5) = lblC65
        lblC(6, 6) = lblC66

        lblCCompl(0, 0) = lblCCompl00
        lblCCompl(0, 1) = lblCCompl01
        lblCCompl(0, 2) = lblCCompl02
        lblCCompl(0, 3) = lblCCompl03
        lblCCompl(0, 4) = lblCCompl04
        lblCCompl(0, 5) = lblCCompl05
        lblCCompl(0, 6) = lblCCompl06
        lblCCompl(1, 0) = lblCCompl10
        lblCCompl(1, 1) = lblCCompl11
        lblCCompl(1, 2) = lblCCompl12
        lblCCompl(1, 3) = lblCCompl13
        lblCCompl(1, 4) = lblCCompl14
        lblCCompl(1, 5) = lblCCompl15
        lblCCompl(1, 6) = lblCCompl16
        lblCCompl(2, 0) = lblCCompl20
        lblCCompl(2, 1) = lblCCompl21
        lblCCompl(2, 2) = lblCCompl22
        lblCCompl(2, 3) = lblCCompl23
        lblCCompl(2, 4) = lblCCompl24
        lblCCompl(2, 5) = lblCCompl25
        lblCCompl(2, 6) = lblCCompl26
        lblCCompl(3, 0) = lblCCompl30
        lblCCompl(3, 1) = lblCCompl31
        lblCCompl(3, 2) = lblCCompl32
        lblCCompl(3, 3) = lblCCompl33
        lblCCompl(3, 4) = lblCCompl34
        lblCCompl(3, 5) = lblCCompl35
        lblCCompl(3, 6) = lblCCompl36
        lblCCompl(4, 0) = lblCCompl40
        lblCCompl(4, 1) = lblCCompl41
        lblCCompl(4, 2) = lblCCompl42
        lblCCompl(4, 3) = lblCCompl43
        lblCCompl(4, 4) = lblCCompl44
        lblCCompl(4, 5) = lblCCompl45
        lblCCompl(4, 6) = lblCCompl46
        lblCCompl(5, 0) = lblCCompl50
        lblCCompl(5, 1) = lblCCompl51
        lblCCompl(5, 2) = lblCCompl52
        lblCCompl(5, 3) = lblCCompl53
        lblCCompl(5, 4) = lblCCompl54
        lblCCompl(5, 5) = lblCCompl55
        lblCCompl(5, 6) = lblCCompl56
        lblCCompl(6, 0) = lblCCompl60
        lblCCompl(6, 1) = lblCCompl61
        lblCCompl(6, 2) = lblCCompl62
        lblCCompl(6, 3) = lblCCompl63
        lblCCompl(6, 4) = lblCCompl64
        lblCCompl(6, 5) = lblCCompl65
        lblCCompl(6, 6) = lblCCompl66

    End Sub

    ''' <summary>
    ''' Draws the rhombus outline and its grid into BMPAxis. The two triangles share the vertical
    ''' grey edge.
    ''' </summary>
    Private Sub PreparaAssi()

        Dim pn As New Pen(Color.Black)

        BMPAxis = New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(BMPAxis)

        Dim ct As Integer
        Dim SQR3d2 As Single = CSng(Sqrt(3) / 2)
        Dim Right As Single = SQR3d2 * Lside
        Dim base As Single = Lside / 2
        ' The four edges join the top vertex (450, 20) and the bottom vertex (450, 520) to the
        ' apexes at about (17, 270) and (883, 270).
        g.DrawLine(pn, StartX + Lside, _
                            StartY, _
                            StartX + Lside - Right, _
                            StartY + base)
        g.DrawLine(pn, StartX + Lside, _
                            StartY + Lside, _
                            StartX + Lside - Right, _
                            StartY + base)
        g.DrawLine(pn, StartX + Lside, _
                            StartY, _
                            StartX + Lside + Right, _
                            StartY + base)
        g.DrawLine(pn, StartX + Lside, _
                            StartY + Lside, _
                            StartX + Lside + Right, _
                            StartY + base)

        ' ax is one eighth of the horizontal half-width. Since nb2 = nb1 / (sqrt(3)/2), x = nb2^2
        ' - nb1^2 = nb1^2 / 3, so y = nb1 / sqrt(3) = ct * 31.25. That is the vertical drop along
        ' a slanted edge for a horizontal offset nb1.
        Dim ax As Single = Right / 8
        Dim nb1 As Single, nb2 As Single, x As Single, y As Single
        Dim dltVert As Single = Lside / 8
        For ct = 0 To 8
            nb1 = ct * ax
            nb2 = nb1 / SQR3d2
            x = CSng((nb2 ^ 2) - (nb1 ^ 2))
            y = CSng(Sqrt(x))
            Dim ay As Single = ct * dltVert
            Dim ax1 As Single = ct * ax
            ' Joins the edge point ct/8 of the way down to the lower-right edge point ct/8 of the
            ' way from the right apex, parallel to the upper-right edge. When ct = 0 this retraces
            ' the upper edge, and when ct = 8 it shrinks to the bottom vertex.
            g.DrawLine(pn, StartX + Lside, _
                                StartY + ay, _
                                StartX + Lside + Right - nb1, _
                                StartY + base + y)

            ' Joins the same edge point to the upper-right edge point ct/8 from the top, parallel
            ' to the lower-right edge. When ct = 8 this is the lower-right edge itself.
            g.DrawLine(pn, StartX + Lside, _
                                StartY + ay, _
                                StartX + Lside + nb1, _
                                StartY + y)

            ' These two lines mirror the ones above onto the left triangle.
            g.DrawLine(pn, StartX + Lside, _
                                StartY + ay, _
                                StartX + Lside - Right + nb1, _
                                StartY + base + y)
            g.DrawLine(pn, StartX + Lside, _
                                StartY + ay, _
                                StartX + Lside - nb1, _
                                StartY + y)
        Next ct

        g.DrawImage(BMPAxis, 0, 0)

    End Sub

    ''' <summary>
    ''' Cells follow the rhombus grid drawn by PreparaAssi. OP(r, q) holds PatchColorName(q, r), whose
    ''' black letter has index r and white letter index r + q + 1, so its centre has black content
    ''' (r + 0.5) / 8 and colour content (q + 1) / 8. The hue triangle is on the left, the
    ''' complementary one mirrored on the right, and the greys OPT(g, 0) sit on the shared edge.
    ''' </summary>
    Private Sub ImpostaCaselle()

        ReDim OP(6, 6)
        ReDim OPCompl(6, 6)
        ReDim OPT(7, 0)

        Dim Right As Single = CSng(Sqrt(3) / 2) * Lside
        Dim dltVert As Single = Lside / 8
        Dim xAsse As Single = StartX + Lside
        Dim r, q, g As Integer
        Dim xc, yc, dxc As Single

        For r = 0 To 6
            For q = 0 To 6
                ' Black content moves down the grey edge, colour content moves out towards the
                ' apex (and down by half as much).
                dxc = Right * (q + 1) / 8
                yc = StartY + dltVert * (r + 0.5!) + (Lside / 2) * (q + 1) / 8

                OP(r, q).Pic = New PictureBox
                ' The "r-q" name is the only link from a clicked control back to its OP and
                ' OPCompl indices. The click handlers parse it.
                OP(r, q).Pic.Name = CStr(r) & "-" & CStr(q)
                OP(r, q).Pic.Width = Larghezza
                OP(r, q).Pic.Height = Altezza
                xc = xAsse - dxc
                ' Worked example for r = 2, q = 0: dxc = 54.13 and yc = 20 + 62.5 * 2.5 + 31.25 =
                ' 207.5. That gives xc = 395.87 and a top-left corner of (384, 196).
                OP(r, q).Pic.Location = New Point(CInt(xc - Larghezza / 2), CInt(yc - Altezza / 2))
                ' Stays hidden until OSTW decides whether the patch exists.
                OP(r, q).Pic.Visible = False
                OP(r, q).Pic.BorderStyle = BorderStyle.FixedSingle
                AddHandler OP(r, q).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(OP(r, q).Pic)
                ' The name label goes just below its patch.
                lblC(q, r).Location = New Point(CInt(xc - lblC(q, r).Width / 2), CInt(yc + Altezza / 2 + 2))

                ' Same yc as the matching OP cell, with xc mirrored to the right of the grey edge.
                OPCompl(r, q).Pic = New PictureBox
                OPCompl(r, q).Pic.Name = CStr(r) & "-" & CStr(q)
                OPCompl(r, q).Pic.Width = Larghezza
                OPCompl(r, q).Pic.Height = Altezza
                xc = xAsse + dxc
                OPCompl(r, q).Pic.Location = New Point(CInt(xc - Larghezza / 2), CInt(yc - Altezza / 2))
                OPCompl(r, q).Pic.Visible = False
                OPCompl(r, q).Pic.BorderStyle = BorderStyle.FixedSingle
                AddHandler OPCompl(r, q).Pic.Click, AddressOf PatchCompl_Click
                Me.Controls.Add(OPCompl(r, q).Pic)
                lblCCompl(q, r).Location = New Point(CInt(xc - lblCCompl(q, r).Width / 2), CInt(yc + Altezza / 2 + 2))
            Next q
        Next r

        ' Grey g (a..p) sits in the g-th band of the shared edge, white at the top.
        For g = 0 To 7
            ' Grey 0 is centred at y = 51.25 and grey 7 at y = 488.75.
            yc = StartY + dltVert * (g + 0.5!)
            OPT(g, 0).Pic = New PictureBox
            OPT(g, 0).Pic.Name = CStr(g) & "-" & CStr(0)
            OPT(g, 0).Pic.Width = Larghezza
            OPT(g, 0).Pic.Height = Altezza
            OPT(g, 0).Pic.Location = New Point(CInt(xAsse - Larghezza / 2), CInt(yc - Altezza / 2))
            OPT(g, 0).Pic.Visible = False
            OPT(g, 0).Pic.BorderStyle = BorderStyle.FixedSingle
            AddHandler OPT(g, 0).Pic.Click, AddressOf PatchGrey_Click
            Me.Controls.Add(OPT(g, 0).Pic)
            lblG(g).Location = New Point(CInt(xAsse - lblG(g).Width / 2), CInt(yc + Altezza / 2 + 2))
        Next g

    End Sub

    ''' <summary>
    ''' Refills the greys, then both triangles, from the current value of the hue scroll bar.
    ''' </summary>
    Private Sub OSTW()

        Call OSTWGrey()

        Dim OP_Patch As CVC.Ostwald.struct_OstwaldPatch
        Dim c, C1 As Integer
        Dim LValue As Integer = ScrollBarOSTW.Value
        LValueOSTW = LValue
        Dim LValueCompl As Integer
        ' The complement is twelve steps away: 5 gives 17, 20 gives 8, and 12 gives 24.
        If LValue > 12 Then
            LValueCompl = LValue - 12
        Else
            LValueCompl = LValue + 12
        End If

        For c = 0 To 6
            For C1 = 0 To 6
                ' PatchColorName(c, C1) is stored transposed in OP(C1, c), which matches the
                ' (black, colour) layout of ImpostaCaselle. XYZ, name and flag are stored even
                ' when the patch ends up hidden.
                OP_Patch = CVC.Ostwald.OstwaldPatch(LValue, PatchColorName(c, C1))
                OP(C1, c).sName = OP_Patch.PatchName
                OP(C1, c).XYZv = OP_Patch.CIEColorSystems.XYZ
                OP(C1, c).Fakedv = OP_Patch.FakedOP
                ' There are three outcomes. A faked patch shows only its border and stays
                ' transparent. A real patch is filled with ColorOP, has no border and shows a hand
                ' cursor. A patch that is not OK is hidden.
                If OP_Patch.PatchOK Then
                    If OP_Patch.FakedOP Then
                        OP(C1, c).Pic.Visible = True
                        OP(C1, c).Pic.BorderStyle = BorderStyle.FixedSingle
                        OP(C1, c).Pic.BackColor = Color.Transparent
                    Else
                        OP(C1, c).Pic.Visible = True
                        OP(C1, c).Pic.BorderStyle = BorderStyle.None
                        OP(C1, c).Pic.BackColor = OP_Patch.ColorOP
                        OP(C1, c).Pic.Cursor = Cursors.Hand
                    End If
                Else
                    OP(C1, c).Pic.BackColor = Color.Transparent
                    OP(C1, c).Pic.Visible = False
                End If
            Next C1
        Next c

        ' Same pass for the right triangle, using the complementary hue number.
        For c = 0 To 6
            For C1 = 0 To 6
                OP_Patch = _
                    CVC.Ostwald.OstwaldPatch(LValueCompl, PatchColorName(c, C1))
                OPCompl(C1, c).sName = OP_Patch.PatchName
                OPCompl(C1, c).XYZv = OP_Patch.CIEColorSystems.XYZ
                OPCompl(C1, c).Fakedv = OP_Patch.FakedOP
                If OP_Patch.PatchOK Then
                    If OP_Patch.FakedOP Then
                        OPCompl(C1, c).Pic.Visible = True
                        OPCompl(C1, c).Pic.BorderStyle = BorderStyle.FixedSingle
                        OPCompl(C1, c).Pic.BackColor = Color.Transparent
                    Else
                        OPCompl(C1, c).Pic.Visible = True
                        OPCompl(C1, c).Pic.BorderStyle = BorderStyle.None
                        OPCompl(C1, c).Pic.BackColor = OP_Patch.ColorOP
                        OPCompl(C1, c).Pic.Cursor = Cursors.Hand
                    End If
                Else
                    OPCompl(C1, c).Pic.BackColor = Color.Transparent
                    OPCompl(C1, c).Pic.Visible = False
                End If
            Next C1
        Next c

    End Sub

    ''' <summary>
    ''' L = 0 serves as both the hue number passed to OstwaldPatch and the only column of OPT.
    ''' </summary>
    Private Sub OSTWGrey()

        Dim OP_Patch As CVC.Ostwald.struct_OstwaldPatch
        Dim g As Integer
        Dim L As Integer
        L = 0
        For g = 0 To 7
            OP_Patch = CVC.Ostwald.OstwaldPatch(L, PatchGreyName(g))
            OPT(g, L).sName = OP_Patch.PatchName
            OPT(g, L).XYZv = OP_Patch.CIEColorSystems.XYZ
            OPT(g, L).Fakedv = OP_Patch.FakedOP
            If OP_Patch.PatchOK Then
                If OP_Patch.FakedOP Then
                    OPT(g, L).Pic.Visible = True
                    OPT(g, L).Pic.BorderStyle = BorderStyle.FixedSingle
                    OPT(g, L).Pic.BackColor = Color.Transparent
                Else
                    OPT(g, L).Pic.Visible = True
                    OPT(g, L).Pic.BorderStyle = BorderStyle.None
                    OPT(g, L).Pic.BackColor = OP_Patch.ColorOP
                    OPT(g, L).Pic.Cursor = Cursors.Hand
                End If
            Else
                OPT(g, L).Pic.BackColor = Color.Transparent
                OPT(g, L).Pic.Visible = False
            End If
        Next g

    End Sub

    ''' <summary>
    ''' Updates only the "hue|complement" readout. The patches change only when ButtonCalcola runs
    ''' OSTW.
    ''' </summary>
    Private Sub ScrollBarOSTW_Scroll(ByVal sender As Object, _
                    ByVal e As ScrollEventArgs) Handles ScrollBarOSTW.Scroll

        Dim Lvalue As Integer = ScrollBarOSTW.Value
        Dim LValueCompl As Integer
        If Lvalue > 12 Then
            LValueCompl = Lvalue - 12
        Else
            LValueCompl = Lvalue + 12
        End If

        LabelOSTW.Text = CStr(Lvalue) & "|" & CStr(LValueCompl)

    End Sub

    ''' <summary>
    ''' Setting the text fires LabelGrigio_TextChanged, which recolours the background.
    ''' </summary>
    Private Sub HScrollBar_Scroll(ByVal sender As Object, _
                ByVal e As ScrollEventArgs) Handles ScrollBarGrigio.Scroll

        LabelGrigio.Text = ScrollBarGrigio.Value

    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, _
                    ByVal e As EventArgs) Handles LabelGrigio.TextChanged

        If Not INIZIO Then Exit Sub

        ' The reference white's X, Y and Z are scaled by the bar value as a percentage. For
        ' example, 50 gives half of each.
        Dim rfct As Single = ORW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        Dim gfct As Single = ORW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        Dim bfct As Single = ORW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
        Dim RGBst As CVC.ColorSpace.struct_RGB = _
                        CVC.ColorSpace.ConvertXYZToRGBMonitor("CIE '31", _
                                              rfct, gfct, bfct, rgbfct)

        ' Color.FromArgb accepts only 0 to 255 per channel, so the converted values must fall in
        ' that range.
        BGGrigio = Color.FromArgb(RGBst.R, RGBst.G, RGBst.B)
        Me.BackColor = BGGrigio

    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) _
                    Handles ButtonCalcola.Click

        Call OSTW()

    End Sub

    ''' <summary>
    ''' Gets the grey index back from the control name "g-0" and opens the detail window unless the
    ''' patch is faked.
    ''' </summary>
    Private Sub PatchGrey_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs)

        Dim Casella As PictureBox = DirectCast(sender, PictureBox)

        Dim NomeControllo As String = Casella.Name
        Dim lunghezza As Integer = NomeControllo.Length
        Dim c1, s1, s0 As String
        Dim c As Integer
        s1 = ""
        s0 = ""
        c1 = ""
        c = 0
        ' Reads characters up to and including the dash. For "3-0", s0 ends as "3-" and c ends as
        ' 2, one past the dash. Every name built in ImpostaCaselle contains a dash, which this
        ' loop needs in order to stop.
        While s1 <> "-"
            s1 = NomeControllo.Substring(c, 1)
            s0 = s0 + s1
            c = c + 1
        End While
        ' Drops the dash: "3-" becomes "3".
        c1 = s0.Substring(0, c - 1)

        Dim c0 As Integer = CInt(c1)

        Dim c2 As Integer
        Dim c3 As String = ""
        ' Collects everything after the dash as the second index. For "3-0" that is "0".
        For c2 = c To lunghezza - 1
            c3 = c3 & NomeControllo.Substring(c2, 1)
        Next c2
        Dim Coll As Integer = CInt(c3)

        If Not OPT(c0, Coll).Fakedv Then
            Call ShowPatchGrey(c0, Coll)
        End If

    End Sub

    ''' <summary>
    ''' Same parsing as PatchGrey_Click. For "2-5" it yields OP(2, 5), with black index 2 and colour
    ''' step 5.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs)

        Dim Casella As PictureBox = DirectCast(sender, PictureBox)

        Dim NomeControllo As String = Casella.Name
        Dim lunghezza As Integer = NomeControllo.Length
        Dim c1, s1, s0 As String
        Dim c As Integer
        s1 = ""
        s0 = ""
        c1 = ""
        c = 0
        While s1 <> "-"
            s1 = NomeControllo.Substring(c, 1)
            s0 = s0 + s1
            c = c + 1
        End While
        c1 = s0.Substring(0, c - 1)

        Dim c0 As Integer = CInt(c1)

        Dim c2 As Integer
        Dim c3 As String = ""
        For c2 = c To lunghezza - 1
            c3 = c3 & NomeControllo.Substring(c2, 1)
        Next c2
        Dim Coll As Integer = CInt(c3)

        If Not OP(c0, Coll).Fakedv Then
            Call ShowPatch(c0, Coll, False)
        End If

    End Sub

    ''' <summary>
    ''' Same parsing, but the indices are applied to OPCompl, and ShowPatch is told to use the
    ''' complementary hue.
    ''' </summary>
    Private Sub PatchCompl_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs)

        Dim Casella As PictureBox = DirectCast(sender, PictureBox)

        Dim NomeControllo As String = Casella.Name
        Dim lunghezza As Integer = NomeControllo.Length
        Dim c1, s1, s0 As String
        Dim c As Integer
        s1 = ""
        s0 = ""
        c1 = ""
        c = 0
        While s1 <> "-"
            s1 = NomeControllo.Substring(c, 1)
            s0 = s0 + s1
            c = c + 1
        End While
        c1 = s0.Substring(0, c - 1)

        Dim c0 As Integer = CInt(c1)

        Dim c2 As Integer
        Dim c3 As String = ""
        For c2 = c To lunghezza - 1
            c3 = c3 & NomeControllo.Substring(c2, 1)
        Next c2
        Dim Coll As Integer = CInt(c3)

        If Not OPCompl(c0, Coll).Fakedv Then
            Call ShowPatch(c0, Coll, True)
        End If

    End Sub

    ''' <summary>
    ''' Opens a new, non-modal detail window for grey OPT(i, j). Hue number 0 is passed to
    ''' WriteOSTW.
    ''' </summary>
    Private Sub ShowPatchGrey(ByVal i As Integer, ByVal j As Integer)

        Dim contB As Integer = 0
        Dim XYZv As CVC.ColorSpace.struct_XYZ = OPT(i, j).XYZv

        Dim frm As CVC.frmColor = New CVC.frmColor
        frm.ShowXYZ = True
        frm.ShowLABLUV = True
        frm.Showuv = True
        frm.ShowLightSource = True

        frm.InitializefrmColor("CIE '31", ORW, XYZv)
        frm.WriteOSTW(contB, OPT(i, j).sName)
        frm.Show()

    End Sub

    ''' <summary>
    ''' Opens a new, non-modal detail window for a hue patch. complp chooses between the OP and
    ''' OPCompl data and the matching hue number.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer, _
                            ByVal complp As Boolean)

        ' The hue number is the one last drawn by OSTW, so moving the bar without pressing Show
        ' does not change the number the detail window shows.
        Dim LValue As Integer = LValueOSTW
        ' Applies the same twelve-step rule as OSTW to the saved hue, so the complement shown
        ' matches the patches that were actually drawn.
        Dim LValueCompl As Integer
        If LValue > 12 Then
            LValueCompl = LValue - 12
        Else
            LValueCompl = LValue + 12
        End If
        Dim XYZv As CVC.ColorSpace.struct_XYZ
        If complp Then
            XYZv = OPCompl(i, j).XYZv
        Else
            XYZv = OP(i, j).XYZv
        End If

        Dim frm As CVC.frmColor = New CVC.frmColor
        frm.ShowXYZ = True
        frm.ShowLABLUV = True
        frm.Showuv = True
        frm.ShowLightSource = True

        frm.InitializefrmColor("CIE '31", ORW, XYZv)
        If complp Then
            frm.WriteOSTW(LValueCompl, OPCompl(i, j).sName)
        Else
            frm.WriteOSTW(LValue, OP(i, j).sName)
        End If
        frm.Show()

    End Sub

End Class
