''' <summary>
''' Animates a floor of 35 panels, Panel1 to Panel35, through repeating color patterns built from an
''' eight-color palette held in the back colors of sc.Panel1 to sc.Panel8. A step runs on each
''' Timer1 tick or on any key press. It reads sc.dfmode to choose the X, square-pulse or diagonal
''' pattern, finds which palette entry Panel1 shows, and paints the next frame from the entries
''' after it. Panel1's color is therefore where the pattern keeps its place. Palette menu items
''' rewrite the palette and reset Panel1, while other items set the mode, start or stop timers,
''' adjust sc.TextBox7 and switch to the strobe or squareflash forms.
''' </summary>
Public Class dancefloor
    'KEY SHORTCUTS
    Private Sub dancefloor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Runs one frame of the pattern on any key press and does exactly what Timer1_Tick does,
        ' so the floor can be stepped by hand whether or not Timer1 is running; the key in e is
        ' never read. The five Color locals start as the default Color value, Color.Empty, and
        ' keep it when no branch below assigns them.
        Dim xColor, fieldColor, outerColor, middleColor, innerColor As Color
        ' The three mode blocks are separate Ifs, but sc.dfmode holds one value and nothing here
        ' changes it, so at most one block runs per call. Any value other than X, SP or DL leaves
        ' the floor untouched.
        If sc.dfmode = "X" Then
            ' The current frame is found by matching Panel1 against the palette. If Panel1 shows
            ' entry k, the X gets entry k+1 and the field gets entry k+2, wrapping past 8 back to
            ' 1. Entry 8 is tested first, then 1 to 7, and the first equal entry wins. Panel1 is a
            ' field panel, so it moves on by two entries per step. With the Disco palette and a
            ' red Panel1 (entry 1), the X turns orange and the field yellow; the next step finds
            ' yellow (entry 3) and paints a lime X on a blue field.
            If Panel1.BackColor = sc.Panel8.BackColor Then
                xColor = sc.Panel1.BackColor
                fieldColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel1.BackColor Then
                xColor = sc.Panel2.BackColor
                fieldColor = sc.Panel3.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                xColor = sc.Panel3.BackColor
                fieldColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                xColor = sc.Panel4.BackColor
                fieldColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                xColor = sc.Panel5.BackColor
                fieldColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                xColor = sc.Panel6.BackColor
                fieldColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                xColor = sc.Panel7.BackColor
                fieldColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                ' Entry 7 is where the field wraps: the X takes entry 8 and the field goes back to
                ' entry 1.
                xColor = sc.Panel8.BackColor
                fieldColor = sc.Panel1.BackColor
            End If
            ' These nine panels take the X color. Numbered seven to a row over five rows, they sit
            ' at columns 2 and 6 of rows one and five, columns 3 and 5 of rows two and four, and
            ' column 4 of row three, which traces an X. If no branch above matched, xColor and
            ' fieldColor are still Color.Empty and the whole floor is assigned it. Later steps
            ' keep doing so for as long as Panel1 matches no palette entry, until a palette menu
            ' item resets Panel1.
            Panel2.BackColor = xColor
            Panel6.BackColor = xColor
            Panel10.BackColor = xColor
            Panel12.BackColor = xColor
            Panel18.BackColor = xColor
            Panel24.BackColor = xColor
            Panel26.BackColor = xColor
            Panel30.BackColor = xColor
            Panel34.BackColor = xColor
            ' The other 26 panels form the field. Panel1 is one of them, and its new color is what
            ' the next step matches against.
            Panel1.BackColor = fieldColor
            Panel3.BackColor = fieldColor
            Panel4.BackColor = fieldColor
            Panel5.BackColor = fieldColor
            Panel7.BackColor = fieldColor
            Panel8.BackColor = fieldColor
            Panel9.BackColor = fieldColor
            Panel11.BackColor = fieldColor
            Panel13.BackColor = fieldColor
            Panel14.BackColor = fieldColor
            Panel15.BackColor = fieldColor
            Panel16.BackColor = fieldColor
            Panel17.BackColor = fieldColor
            Panel19.BackColor = fieldColor
            Panel20.BackColor = fieldColor
            Panel21.BackColor = fieldColor
            Panel22.BackColor = fieldColor
            Panel23.BackColor = fieldColor
            Panel25.BackColor = fieldColor
            Panel27.BackColor = fieldColor
            Panel28.BackColor = fieldColor
            Panel29.BackColor = fieldColor
            Panel31.BackColor = fieldColor
            Panel32.BackColor = fieldColor
            Panel33.BackColor = fieldColor
            Panel35.BackColor = fieldColor
        End If
        ' Square pulse splits the floor into three nested rings, each painted one color: the
        ' 20-panel border, a 12-panel ring inside it, and the 3-panel center.
        If sc.dfmode = "SP" Then
            ' If Panel1 shows entry k, the border gets k+1, the middle ring k+2 and the center
            ' k+3, wrapping past 8. Panel1 sits on the border, so the next step starts from k+1.
            ' The color that was in the middle ring moves to the border and the center's color
            ' moves to the middle ring, so colors travel outward one ring per step. Disco with a
            ' red Panel1 gives orange, yellow and lime from the border inward; the next step gives
            ' yellow, lime and blue.
            If Panel1.BackColor = sc.Panel1.BackColor Then
                outerColor = sc.Panel2.BackColor
                middleColor = sc.Panel3.BackColor
                innerColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                outerColor = sc.Panel3.BackColor
                middleColor = sc.Panel4.BackColor
                innerColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                outerColor = sc.Panel4.BackColor
                middleColor = sc.Panel5.BackColor
                innerColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                outerColor = sc.Panel5.BackColor
                middleColor = sc.Panel6.BackColor
                innerColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                outerColor = sc.Panel6.BackColor
                middleColor = sc.Panel7.BackColor
                innerColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                ' From entry 6 the center wraps to entry 1; entry 7 also wraps the middle ring,
                ' and entry 8 wraps all three.
                outerColor = sc.Panel7.BackColor
                middleColor = sc.Panel8.BackColor
                innerColor = sc.Panel1.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                outerColor = sc.Panel8.BackColor
                middleColor = sc.Panel1.BackColor
                innerColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel8.BackColor Then
                outerColor = sc.Panel1.BackColor
                middleColor = sc.Panel2.BackColor
                innerColor = sc.Panel3.BackColor
            End If
            ' The border, read as seven panels per row, is listed in order around the edge. It
            ' runs along row one (Panel1 to Panel7), down the right column (Panel14, Panel21,
            ' Panel28), back along row five from Panel35 to Panel29, and up the left column
            ' (Panel22, Panel15, Panel8).
            Panel1.BackColor = outerColor
            Panel2.BackColor = outerColor
            Panel3.BackColor = outerColor
            Panel4.BackColor = outerColor
            Panel5.BackColor = outerColor
            Panel6.BackColor = outerColor
            Panel7.BackColor = outerColor
            Panel14.BackColor = outerColor
            Panel21.BackColor = outerColor
            Panel28.BackColor = outerColor
            Panel35.BackColor = outerColor
            Panel34.BackColor = outerColor
            Panel33.BackColor = outerColor
            Panel32.BackColor = outerColor
            Panel31.BackColor = outerColor
            Panel30.BackColor = outerColor
            Panel29.BackColor = outerColor
            Panel22.BackColor = outerColor
            Panel15.BackColor = outerColor
            Panel8.BackColor = outerColor
            ' The middle ring is Panel9 to Panel13, then Panel20, then Panel27 back to Panel23,
            ' then Panel16: the ring just inside the border.
            Panel9.BackColor = middleColor
            Panel10.BackColor = middleColor
            Panel11.BackColor = middleColor
            Panel12.BackColor = middleColor
            Panel13.BackColor = middleColor
            Panel20.BackColor = middleColor
            Panel27.BackColor = middleColor
            Panel26.BackColor = middleColor
            Panel25.BackColor = middleColor
            Panel24.BackColor = middleColor
            Panel23.BackColor = middleColor
            Panel16.BackColor = middleColor
            ' The center is the three panels left in the middle row once both rings are taken.
            Panel17.BackColor = innerColor
            Panel18.BackColor = innerColor
            Panel19.BackColor = innerColor
        End If
        ' In the diagonal mode, each of the 35 panels gets its own color, and a matched branch
        ' writes them directly instead of going through locals. When Panel1 matches no entry,
        ' nothing is assigned and the floor keeps its current colors, unlike the X and pulse
        ' modes, which paint Color.Empty.
        If sc.dfmode = "DL" Then
            ' If Panel1 shows entry k, panel n gets entry ((n + k - 1) mod 8) + 1, so Panel1 moves
            ' on by one entry per step. Tracing k = 1: Panel1 gets entry 2, Panel7 gets entry 8,
            ' Panel8 wraps to entry 1, Panel9 gets entry 2 again, and Panel35 gets entry 4.
            If Panel1.BackColor = sc.Panel1.BackColor Then
                ' Panel1 is overwritten first, but the ElseIf conditions belong to one If
                ' statement that has already chosen this branch, so the change cannot send control
                ' into a later branch.
                Panel1.BackColor = sc.Panel2.BackColor
                Panel2.BackColor = sc.Panel3.BackColor
                Panel3.BackColor = sc.Panel4.BackColor
                Panel4.BackColor = sc.Panel5.BackColor
                Panel5.BackColor = sc.Panel6.BackColor
                Panel6.BackColor = sc.Panel7.BackColor
                Panel7.BackColor = sc.Panel8.BackColor
                ' The colors repeat every 8 panels, while a row, read seven per row, is seven
                ' panels long. Each row therefore starts one entry behind the row above, and equal
                ' colors line up along diagonals: Panel1 and Panel9 match, as do Panel2 and
                ' Panel10.
                Panel8.BackColor = sc.Panel1.BackColor
                Panel9.BackColor = sc.Panel2.BackColor
                Panel10.BackColor = sc.Panel3.BackColor
                Panel11.BackColor = sc.Panel4.BackColor
                Panel12.BackColor = sc.Panel5.BackColor
                Panel13.BackColor = sc.Panel6.BackColor
                Panel14.BackColor = sc.Panel7.BackColor
                Panel15.BackColor = sc.Panel8.BackColor
                Panel16.BackColor = sc.Panel1.BackColor
                Panel17.BackColor = sc.Panel2.BackColor
                Panel18.BackColor = sc.Panel3.BackColor
                Panel19.BackColor = sc.Panel4.BackColor
                Panel20.BackColor = sc.Panel5.BackColor
                Panel21.BackColor = sc.Panel6.BackColor
                Panel22.BackColor = sc.Panel7.BackColor
                Panel23.BackColor = sc.Panel8.BackColor
                Panel24.BackColor = sc.Panel1.BackColor
                Panel25.BackColor = sc.Panel2.BackColor
                Panel26.BackColor = sc.Panel3.BackColor
                Panel27.BackColor = sc.Panel4.BackColor
                Panel28.BackColor = sc.Panel5.BackColor
                Panel29.BackColor = sc.Panel6.BackColor
                Panel30.BackColor = sc.Panel7.BackColor
                Panel31.BackColor = sc.Panel8.BackColor
                Panel32.BackColor = sc.Panel1.BackColor
                Panel33.BackColor = sc.Panel2.BackColor
                Panel34.BackColor = sc.Panel3.BackColor
                Panel35.BackColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                Panel1.BackColor = sc.Panel3.BackColor
                Panel2.BackColor = sc.Panel4.BackColor
                Panel3.BackColor = sc.Panel5.BackColor
                Panel4.BackColor = sc.Panel6.BackColor
                Panel5.BackColor = sc.Panel7.BackColor
                Panel6.BackColor = sc.Panel8.BackColor
                Panel7.BackColor = sc.Panel1.BackColor
                Panel8.BackColor = sc.Panel2.BackColor
                Panel9.BackColor = sc.Panel3.BackColor
                Panel10.BackColor = sc.Panel4.BackColor
                Panel11.BackColor = sc.Panel5.BackColor
                Panel12.BackColor = sc.Panel6.BackColor
                Panel13.BackColor = sc.Panel7.BackColor
                Panel14.BackColor = sc.Panel8.BackColor
                Panel15.BackColor = sc.Panel1.BackColor
                Panel16.BackColor = sc.Panel2.BackColor
                Panel17.BackColor = sc.Panel3.BackColor
                Panel18.BackColor = sc.Panel4.BackColor
                Panel19.BackColor = sc.Panel5.BackColor
                Panel20.BackColor = sc.Panel6.BackColor
                Panel21.BackColor = sc.Panel7.BackColor
                Panel22.BackColor = sc.Panel8.BackColor
                Panel23.BackColor = sc.Panel1.BackColor
                Panel24.BackColor = sc.Panel2.BackColor
                Panel25.BackColor = sc.Panel3.BackColor
                Panel26.BackColor = sc.Panel4.BackColor
                Panel27.BackColor = sc.Panel5.BackColor
                Panel28.BackColor = sc.Panel6.BackColor
                Panel29.BackColor = sc.Panel7.BackColor
                Panel30.BackColor = sc.Panel8.BackColor
                Panel31.BackColor = sc.Panel1.BackColor
                Panel32.BackColor = sc.Panel2.BackColor
                Panel33.BackColor = sc.Panel3.BackColor
                Panel34.BackColor = sc.Panel4.BackColor
                Panel35.BackColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                Panel1.BackColor = sc.Panel4.BackColor
                Panel2.BackColor = sc.Panel5.BackColor
                Panel3.BackColor = sc.Panel6.BackColor
                Panel4.BackColor = sc.Panel7.BackColor
                Panel5.BackColor = sc.Panel8.BackColor
                Panel6.BackColor = sc.Panel1.BackColor
                Panel7.BackColor = sc.Panel2.BackColor
                Panel8.BackColor = sc.Panel3.BackColor
                Panel9.BackColor = sc.Panel4.BackColor
                Panel10.BackColor = sc.Panel5.BackColor
                Panel11.BackColor = sc.Panel6.BackColor
                Panel12.BackColor = sc.Panel7.BackColor
                Panel13.BackColor = sc.Panel8.BackColor
                Panel14.BackColor = sc.Panel1.BackColor
                Panel15.BackColor = sc.Panel2.BackColor
                Panel16.BackColor = sc.Panel3.BackColor
                Panel17.BackColor = sc.Panel4.BackColor
                Panel18.BackColor = sc.Panel5.BackColor
                Panel19.BackColor = sc.Panel6.BackColor
                Panel20.BackColor = sc.Panel7.BackColor
                Panel21.BackColor = sc.Panel8.BackColor
                Panel22.BackColor = sc.Panel1.BackColor
                Panel23.BackColor = sc.Panel2.BackColor
                Panel24.BackColor = sc.Panel3.BackColor
                Panel25.BackColor = sc.Panel4.BackColor
                Panel26.BackColor = sc.Panel5.BackColor
                Panel27.BackColor = sc.Panel6.BackColor
                Panel28.BackColor = sc.Panel7.BackColor
                Panel29.BackColor = sc.Panel8.BackColor
                Panel30.BackColor = sc.Panel1.BackColor
                Panel31.BackColor = sc.Panel2.BackColor
                Panel32.BackColor = sc.Panel3.BackColor
                Panel33.BackColor = sc.Panel4.BackColor
                Panel34.BackColor = sc.Panel5.BackColor
                Panel35.BackColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                Panel1.BackColor = sc.Panel5.BackColor
                Panel2.BackColor = sc.Panel6.BackColor
                Panel3.BackColor = sc.Panel7.BackColor
                Panel4.BackColor = sc.Panel8.BackColor
                Panel5.BackColor = sc.Panel1.BackColor
                Panel6.BackColor = sc.Panel2.BackColor
                Panel7.BackColor = sc.Panel3.BackColor
                Panel8.BackColor = sc.Panel4.BackColor
                Panel9.BackColor = sc.Panel5.BackColor
                Panel10.BackColor = sc.Panel6.BackColor
                Panel11.BackColor = sc.Panel7.BackColor
                Panel12.BackColor = sc.Panel8.BackColor
                Panel13.BackColor = sc.Panel1.BackColor
                Panel14.BackColor = sc.Panel2.BackColor
                Panel15.BackColor = sc.Panel3.BackColor
                Panel16.BackColor = sc.Panel4.BackColor
                Panel17.BackColor = sc.Panel5.BackColor
                Panel18.BackColor = sc.Panel6.BackColor
                Panel19.BackColor = sc.Panel7.BackColor
                Panel20.BackColor = sc.Panel8.BackColor
                Panel21.BackColor = sc.Panel1.BackColor
                Panel22.BackColor = sc.Panel2.BackColor
                Panel23.BackColor = sc.Panel3.BackColor
                Panel24.BackColor = sc.Panel4.BackColor
                Panel25.BackColor = sc.Panel5.BackColor
                Panel26.BackColor = sc.Panel6.BackColor
                Panel27.BackColor = sc.Panel7.BackColor
                Panel28.BackColor = sc.Panel8.BackColor
                Panel29.BackColor = sc.Panel1.BackColor
                Panel30.BackColor = sc.Panel2.BackColor
                Panel31.BackColor = sc.Panel3.BackColor
                Panel32.BackColor = sc.Panel4.BackColor
                Panel33.BackColor = sc.Panel5.BackColor
                Panel34.BackColor = sc.Panel6.BackColor
                Panel35.BackColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                Panel1.BackColor = sc.Panel6.BackColor
                Panel2.BackColor = sc.Panel7.BackColor
                Panel3.BackColor = sc.Panel8.BackColor
                Panel4.BackColor = sc.Panel1.BackColor
                Panel5.BackColor = sc.Panel2.BackColor
                Panel6.BackColor = sc.Panel3.BackColor
                Panel7.BackColor = sc.Panel4.BackColor
                Panel8.BackColor = sc.Panel5.BackColor
                Panel9.BackColor = sc.Panel6.BackColor
                Panel10.BackColor = sc.Panel7.BackColor
                Panel11.BackColor = sc.Panel8.BackColor
                Panel12.BackColor = sc.Panel1.BackColor
                Panel13.BackColor = sc.Panel2.BackColor
                Panel14.BackColor = sc.Panel3.BackColor
                Panel15.BackColor = sc.Panel4.BackColor
                Panel16.BackColor = sc.Panel5.BackColor
                Panel17.BackColor = sc.Panel6.BackColor
                Panel18.BackColor = sc.Panel7.BackColor
                Panel19.BackColor = sc.Panel8.BackColor
                Panel20.BackColor = sc.Panel1.BackColor
                Panel21.BackColor = sc.Panel2.BackColor
                Panel22.BackColor = sc.Panel3.BackColor
                Panel23.BackColor = sc.Panel4.BackColor
                Panel24.BackColor = sc.Panel5.BackColor
                Panel25.BackColor = sc.Panel6.BackColor
                Panel26.BackColor = sc.Panel7.BackColor
                Panel27.BackColor = sc.Panel8.BackColor
                Panel28.BackColor = sc.Panel1.BackColor
                Panel29.BackColor = sc.Panel2.BackColor
                Panel30.BackColor = sc.Panel3.BackColor
                Panel31.BackColor = sc.Panel4.BackColor
                Panel32.BackColor = sc.Panel5.BackColor
                Panel33.BackColor = sc.Panel6.BackColor
                Panel34.BackColor = sc.Panel7.BackColor
                Panel35.BackColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                Panel1.BackColor = sc.Panel7.BackColor
                Panel2.BackColor = sc.Panel8.BackColor
                Panel3.BackColor = sc.Panel1.BackColor
                Panel4.BackColor = sc.Panel2.BackColor
                Panel5.BackColor = sc.Panel3.BackColor
                Panel6.BackColor = sc.Panel4.BackColor
                Panel7.BackColor = sc.Panel5.BackColor
                Panel8.BackColor = sc.Panel6.BackColor
                Panel9.BackColor = sc.Panel7.BackColor
                Panel10.BackColor = sc.Panel8.BackColor
                Panel11.BackColor = sc.Panel1.BackColor
                Panel12.BackColor = sc.Panel2.BackColor
                Panel13.BackColor = sc.Panel3.BackColor
                Panel14.BackColor = sc.Panel4.BackColor
                Panel15.BackColor = sc.Panel5.BackColor
                Panel16.BackColor = sc.Panel6.BackColor
                Panel17.BackColor = sc.Panel7.BackColor
                Panel18.BackColor = sc.Panel8.BackColor
                Panel19.BackColor = sc.Panel1.BackColor
                Panel20.BackColor = sc.Panel2.BackColor
                Panel21.BackColor = sc.Panel3.BackColor
                Panel22.BackColor = sc.Panel4.BackColor
                Panel23.BackColor = sc.Panel5.BackColor
                Panel24.BackColor = sc.Panel6.BackColor
                Panel25.BackColor = sc.Panel7.BackColor
                Panel26.BackColor = sc.Panel8.BackColor
                Panel27.BackColor = sc.Panel1.BackColor
                Panel28.BackColor = sc.Panel2.BackColor
                Panel29.BackColor = sc.Panel3.BackColor
                Panel30.BackColor = sc.Panel4.BackColor
                Panel31.BackColor = sc.Panel5.BackColor
                Panel32.BackColor = sc.Panel6.BackColor
                Panel33.BackColor = sc.Panel7.BackColor
                Panel34.BackColor = sc.Panel8.BackColor
                Panel35.BackColor = sc.Panel1.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                Panel1.BackColor = sc.Panel8.BackColor
                Panel2.BackColor = sc.Panel1.BackColor
                Panel3.BackColor = sc.Panel2.BackColor
                Panel4.BackColor = sc.Panel3.BackColor
                Panel5.BackColor = sc.Panel4.BackColor
                Panel6.BackColor = sc.Panel5.BackColor
                Panel7.BackColor = sc.Panel6.BackColor
                Panel8.BackColor = sc.Panel7.BackColor
                Panel9.BackColor = sc.Panel8.BackColor
                Panel10.BackColor = sc.Panel1.BackColor
                Panel11.BackColor = sc.Panel2.BackColor
                Panel12.BackColor = sc.Panel3.BackColor
                Panel13.BackColor = sc.Panel4.BackColor
                Panel14.BackColor = sc.Panel5.BackColor
                Panel15.BackColor = sc.Panel6.BackColor
                Panel16.BackColor = sc.Panel7.BackColor
                Panel17.BackColor = sc.Panel8.BackColor
                Panel18.BackColor = sc.Panel1.BackColor
                Panel19.BackColor = sc.Panel2.BackColor
                Panel20.BackColor = sc.Panel3.BackColor
                Panel21.BackColor = sc.Panel4.BackColor
                Panel22.BackColor = sc.Panel5.BackColor
                Panel23.BackColor = sc.Panel6.BackColor
                Panel24.BackColor = sc.Panel7.BackColor
                Panel25.BackColor = sc.Panel8.BackColor
                Panel26.BackColor = sc.Panel1.BackColor
                Panel27.BackColor = sc.Panel2.BackColor
                Panel28.BackColor = sc.Panel3.BackColor
                Panel29.BackColor = sc.Panel4.BackColor
                Panel30.BackColor = sc.Panel5.BackColor
                Panel31.BackColor = sc.Panel6.BackColor
                Panel32.BackColor = sc.Panel7.BackColor
                Panel33.BackColor = sc.Panel8.BackColor
                Panel34.BackColor = sc.Panel1.BackColor
                Panel35.BackColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel8.BackColor Then
                Panel1.BackColor = sc.Panel1.BackColor
                Panel2.BackColor = sc.Panel2.BackColor
                Panel3.BackColor = sc.Panel3.BackColor
                Panel4.BackColor = sc.Panel4.BackColor
                Panel5.BackColor = sc.Panel5.BackColor
                Panel6.BackColor = sc.Panel6.BackColor
                Panel7.BackColor = sc.Panel7.BackColor
                Panel8.BackColor = sc.Panel8.BackColor
                Panel9.BackColor = sc.Panel1.BackColor
                Panel10.BackColor = sc.Panel2.BackColor
                Panel11.BackColor = sc.Panel3.BackColor
                Panel12.BackColor = sc.Panel4.BackColor
                Panel13.BackColor = sc.Panel5.BackColor
                Panel14.BackColor = sc.Panel6.BackColor
                Panel15.BackColor = sc.Panel7.BackColor
                Panel16.BackColor = sc.Panel8.BackColor
                Panel17.BackColor = sc.Panel1.BackColor
                Panel18.BackColor = sc.Panel2.BackColor
                Panel19.BackColor = sc.Panel3.BackColor
                Panel20.BackColor = sc.Panel4.BackColor
                Panel21.BackColor = sc.Panel5.BackColor
                Panel22.BackColor = sc.Panel6.BackColor
                Panel23.BackColor = sc.Panel7.BackColor
                Panel24.BackColor = sc.Panel8.BackColor
                Panel25.BackColor = sc.Panel1.BackColor
                Panel26.BackColor = sc.Panel2.BackColor
                Panel27.BackColor = sc.Panel3.BackColor
                Panel28.BackColor = sc.Panel4.BackColor
                Panel29.BackColor = sc.Panel5.BackColor
                Panel30.BackColor = sc.Panel6.BackColor
                Panel31.BackColor = sc.Panel7.BackColor
                Panel32.BackColor = sc.Panel8.BackColor
                Panel33.BackColor = sc.Panel1.BackColor
                Panel34.BackColor = sc.Panel2.BackColor
                Panel35.BackColor = sc.Panel3.BackColor
            End If
        End If
    End Sub
    ''' <summary>
    ''' On load, the strobe, message and squareflash forms are closed if they are showing, so the
    ''' floor does not run alongside them. The Strobe and SquareFlash menu items below do the
    ''' reverse: they show one of those forms and close this one.
    ''' </summary>
    Private Sub dancefloor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If strobe.Visible = True Then
            strobe.Close()
        End If
        If message.Visible = True Then
            message.Close()
        End If
        If squareflash.Visible = True Then
            squareflash.Close()
        End If
    End Sub

    ''' <summary>
    ''' Advances the pattern one frame on each Timer1 tick, using the same code as the key handler.
    ''' A change to any mode's step must be made in both places, or ticks and key presses will draw
    ''' different frames. Timer1 is started and stopped by the Start and Stop menu items below.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim xColor, fieldColor, outerColor, middleColor, innerColor As Color
        ' With the Strobe palette, where black and white alternate, this mode stands still. A
        ' black Panel1 fails the entry 8 test (white) and matches entry 1, so the step paints a
        ' white X on a black field and leaves Panel1 black again.
        If sc.dfmode = "X" Then
            ' Because entry 8 is tested before entry 1 here, a palette with repeated colors can be
            ' read differently by this mode than by the other two, which start from entry 1.
            If Panel1.BackColor = sc.Panel8.BackColor Then
                xColor = sc.Panel1.BackColor
                fieldColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel1.BackColor Then
                xColor = sc.Panel2.BackColor
                fieldColor = sc.Panel3.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                xColor = sc.Panel3.BackColor
                fieldColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                xColor = sc.Panel4.BackColor
                fieldColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                xColor = sc.Panel5.BackColor
                fieldColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                xColor = sc.Panel6.BackColor
                fieldColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                xColor = sc.Panel7.BackColor
                fieldColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                xColor = sc.Panel8.BackColor
                fieldColor = sc.Panel1.BackColor
            End If
            ' Keep this X list identical to the key handler's, so that both paths draw the same
            ' shape.
            Panel2.BackColor = xColor
            Panel6.BackColor = xColor
            Panel10.BackColor = xColor
            Panel12.BackColor = xColor
            Panel18.BackColor = xColor
            Panel24.BackColor = xColor
            Panel26.BackColor = xColor
            Panel30.BackColor = xColor
            Panel34.BackColor = xColor
            ' Both colors were chosen before any panel was painted, so the order of the
            ' assignments below does not change the frame, even though Panel1, the panel that was
            ' tested, is repainted first.
            Panel1.BackColor = fieldColor
            Panel3.BackColor = fieldColor
            Panel4.BackColor = fieldColor
            Panel5.BackColor = fieldColor
            Panel7.BackColor = fieldColor
            Panel8.BackColor = fieldColor
            Panel9.BackColor = fieldColor
            Panel11.BackColor = fieldColor
            Panel13.BackColor = fieldColor
            Panel14.BackColor = fieldColor
            Panel15.BackColor = fieldColor
            Panel16.BackColor = fieldColor
            Panel17.BackColor = fieldColor
            Panel19.BackColor = fieldColor
            Panel20.BackColor = fieldColor
            Panel21.BackColor = fieldColor
            Panel22.BackColor = fieldColor
            Panel23.BackColor = fieldColor
            Panel25.BackColor = fieldColor
            Panel27.BackColor = fieldColor
            Panel28.BackColor = fieldColor
            Panel29.BackColor = fieldColor
            Panel31.BackColor = fieldColor
            Panel32.BackColor = fieldColor
            Panel33.BackColor = fieldColor
            Panel35.BackColor = fieldColor
        End If
        ' With the Police palette, red is entries 1 and 7 and blue is entries 2 and 8. A red
        ' Panel1 matches entry 1 before entry 7 is reached, and a blue one matches entry 2 before
        ' entry 8. The border then cycles blue, white, dark red, dark blue, black and red, and
        ' repeats from blue: a six-step loop in which the entry 7 and entry 8 branches never run.
        If sc.dfmode = "SP" Then
            ' Color's equality also compares whether a color is a named one, so the tests below
            ' match when Panel1 was assigned a value taken from the palette.
            If Panel1.BackColor = sc.Panel1.BackColor Then
                outerColor = sc.Panel2.BackColor
                middleColor = sc.Panel3.BackColor
                innerColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                outerColor = sc.Panel3.BackColor
                middleColor = sc.Panel4.BackColor
                innerColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                outerColor = sc.Panel4.BackColor
                middleColor = sc.Panel5.BackColor
                innerColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                outerColor = sc.Panel5.BackColor
                middleColor = sc.Panel6.BackColor
                innerColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                outerColor = sc.Panel6.BackColor
                middleColor = sc.Panel7.BackColor
                innerColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                outerColor = sc.Panel7.BackColor
                middleColor = sc.Panel8.BackColor
                innerColor = sc.Panel1.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                outerColor = sc.Panel8.BackColor
                middleColor = sc.Panel1.BackColor
                innerColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel8.BackColor Then
                outerColor = sc.Panel1.BackColor
                middleColor = sc.Panel2.BackColor
                innerColor = sc.Panel3.BackColor
            End If
            ' outerColor, middleColor and innerColor are fixed before painting starts, so the
            ' order of the panel lines below has no effect. Panel1 is on this ring, so outerColor
            ' is what the next step matches.
            Panel1.BackColor = outerColor
            Panel2.BackColor = outerColor
            Panel3.BackColor = outerColor
            Panel4.BackColor = outerColor
            Panel5.BackColor = outerColor
            Panel6.BackColor = outerColor
            Panel7.BackColor = outerColor
            Panel14.BackColor = outerColor
            Panel21.BackColor = outerColor
            Panel28.BackColor = outerColor
            Panel35.BackColor = outerColor
            Panel34.BackColor = outerColor
            Panel33.BackColor = outerColor
            Panel32.BackColor = outerColor
            Panel31.BackColor = outerColor
            Panel30.BackColor = outerColor
            Panel29.BackColor = outerColor
            Panel22.BackColor = outerColor
            Panel15.BackColor = outerColor
            Panel8.BackColor = outerColor
            Panel9.BackColor = middleColor
            Panel10.BackColor = middleColor
            Panel11.BackColor = middleColor
            Panel12.BackColor = middleColor
            Panel13.BackColor = middleColor
            Panel20.BackColor = middleColor
            Panel27.BackColor = middleColor
            Panel26.BackColor = middleColor
            Panel25.BackColor = middleColor
            Panel24.BackColor = middleColor
            Panel23.BackColor = middleColor
            Panel16.BackColor = middleColor
            Panel17.BackColor = innerColor
            Panel18.BackColor = innerColor
            Panel19.BackColor = innerColor
        End If
        ' With the Strobe palette, consecutive panel numbers alternate black and white, and each
        ' step swaps every panel's color. Panel1 moves between entry 1 (black) and entry 2
        ' (white), and each of those picks a branch that shifts the whole pattern by one.
        If sc.dfmode = "DL" Then
            If Panel1.BackColor = sc.Panel1.BackColor Then
                ' The right-hand sides read only the palette, never the floor panels, so
                ' repainting Panel1 first cannot change what the other 34 panels receive.
                Panel1.BackColor = sc.Panel2.BackColor
                Panel2.BackColor = sc.Panel3.BackColor
                Panel3.BackColor = sc.Panel4.BackColor
                Panel4.BackColor = sc.Panel5.BackColor
                Panel5.BackColor = sc.Panel6.BackColor
                Panel6.BackColor = sc.Panel7.BackColor
                Panel7.BackColor = sc.Panel8.BackColor
                Panel8.BackColor = sc.Panel1.BackColor
                Panel9.BackColor = sc.Panel2.BackColor
                Panel10.BackColor = sc.Panel3.BackColor
                Panel11.BackColor = sc.Panel4.BackColor
                Panel12.BackColor = sc.Panel5.BackColor
                Panel13.BackColor = sc.Panel6.BackColor
                Panel14.BackColor = sc.Panel7.BackColor
                Panel15.BackColor = sc.Panel8.BackColor
                Panel16.BackColor = sc.Panel1.BackColor
                Panel17.BackColor = sc.Panel2.BackColor
                Panel18.BackColor = sc.Panel3.BackColor
                Panel19.BackColor = sc.Panel4.BackColor
                Panel20.BackColor = sc.Panel5.BackColor
                Panel21.BackColor = sc.Panel6.BackColor
                Panel22.BackColor = sc.Panel7.BackColor
                Panel23.BackColor = sc.Panel8.BackColor
                Panel24.BackColor = sc.Panel1.BackColor
                Panel25.BackColor = sc.Panel2.BackColor
                Panel26.BackColor = sc.Panel3.BackColor
                Panel27.BackColor = sc.Panel4.BackColor
                Panel28.BackColor = sc.Panel5.BackColor
                Panel29.BackColor = sc.Panel6.BackColor
                Panel30.BackColor = sc.Panel7.BackColor
                Panel31.BackColor = sc.Panel8.BackColor
                Panel32.BackColor = sc.Panel1.BackColor
                Panel33.BackColor = sc.Panel2.BackColor
                Panel34.BackColor = sc.Panel3.BackColor
                Panel35.BackColor = sc.Panel4.BackColor
            ElseIf Panel1.BackColor = sc.Panel2.BackColor Then
                Panel1.BackColor = sc.Panel3.BackColor
                Panel2.BackColor = sc.Panel4.BackColor
                Panel3.BackColor = sc.Panel5.BackColor
                Panel4.BackColor = sc.Panel6.BackColor
                Panel5.BackColor = sc.Panel7.BackColor
                Panel6.BackColor = sc.Panel8.BackColor
                Panel7.BackColor = sc.Panel1.BackColor
                Panel8.BackColor = sc.Panel2.BackColor
                Panel9.BackColor = sc.Panel3.BackColor
                Panel10.BackColor = sc.Panel4.BackColor
                Panel11.BackColor = sc.Panel5.BackColor
                Panel12.BackColor = sc.Panel6.BackColor
                Panel13.BackColor = sc.Panel7.BackColor
                Panel14.BackColor = sc.Panel8.BackColor
                Panel15.BackColor = sc.Panel1.BackColor
                Panel16.BackColor = sc.Panel2.BackColor
                Panel17.BackColor = sc.Panel3.BackColor
                Panel18.BackColor = sc.Panel4.BackColor
                Panel19.BackColor = sc.Panel5.BackColor
                Panel20.BackColor = sc.Panel6.BackColor
                Panel21.BackColor = sc.Panel7.BackColor
                Panel22.BackColor = sc.Panel8.BackColor
                Panel23.BackColor = sc.Panel1.BackColor
                Panel24.BackColor = sc.Panel2.BackColor
                Panel25.BackColor = sc.Panel3.BackColor
                Panel26.BackColor = sc.Panel4.BackColor
                Panel27.BackColor = sc.Panel5.BackColor
                Panel28.BackColor = sc.Panel6.BackColor
                Panel29.BackColor = sc.Panel7.BackColor
                Panel30.BackColor = sc.Panel8.BackColor
                Panel31.BackColor = sc.Panel1.BackColor
                Panel32.BackColor = sc.Panel2.BackColor
                Panel33.BackColor = sc.Panel3.BackColor
                Panel34.BackColor = sc.Panel4.BackColor
                Panel35.BackColor = sc.Panel5.BackColor
            ElseIf Panel1.BackColor = sc.Panel3.BackColor Then
                Panel1.BackColor = sc.Panel4.BackColor
                Panel2.BackColor = sc.Panel5.BackColor
                Panel3.BackColor = sc.Panel6.BackColor
                Panel4.BackColor = sc.Panel7.BackColor
                Panel5.BackColor = sc.Panel8.BackColor
                Panel6.BackColor = sc.Panel1.BackColor
                Panel7.BackColor = sc.Panel2.BackColor
                Panel8.BackColor = sc.Panel3.BackColor
                Panel9.BackColor = sc.Panel4.BackColor
                Panel10.BackColor = sc.Panel5.BackColor
                Panel11.BackColor = sc.Panel6.BackColor
                Panel12.BackColor = sc.Panel7.BackColor
                Panel13.BackColor = sc.Panel8.BackColor
                Panel14.BackColor = sc.Panel1.BackColor
                Panel15.BackColor = sc.Panel2.BackColor
                Panel16.BackColor = sc.Panel3.BackColor
                Panel17.BackColor = sc.Panel4.BackColor
                Panel18.BackColor = sc.Panel5.BackColor
                Panel19.BackColor = sc.Panel6.BackColor
                Panel20.BackColor = sc.Panel7.BackColor
                Panel21.BackColor = sc.Panel8.BackColor
                Panel22.BackColor = sc.Panel1.BackColor
                Panel23.BackColor = sc.Panel2.BackColor
                Panel24.BackColor = sc.Panel3.BackColor
                Panel25.BackColor = sc.Panel4.BackColor
                Panel26.BackColor = sc.Panel5.BackColor
                Panel27.BackColor = sc.Panel6.BackColor
                Panel28.BackColor = sc.Panel7.BackColor
                Panel29.BackColor = sc.Panel8.BackColor
                Panel30.BackColor = sc.Panel1.BackColor
                Panel31.BackColor = sc.Panel2.BackColor
                Panel32.BackColor = sc.Panel3.BackColor
                Panel33.BackColor = sc.Panel4.BackColor
                Panel34.BackColor = sc.Panel5.BackColor
                Panel35.BackColor = sc.Panel6.BackColor
            ElseIf Panel1.BackColor = sc.Panel4.BackColor Then
                Panel1.BackColor = sc.Panel5.BackColor
                Panel2.BackColor = sc.Panel6.BackColor
                Panel3.BackColor = sc.Panel7.BackColor
                Panel4.BackColor = sc.Panel8.BackColor
                Panel5.BackColor = sc.Panel1.BackColor
                Panel6.BackColor = sc.Panel2.BackColor
                Panel7.BackColor = sc.Panel3.BackColor
                Panel8.BackColor = sc.Panel4.BackColor
                Panel9.BackColor = sc.Panel5.BackColor
                Panel10.BackColor = sc.Panel6.BackColor
                Panel11.BackColor = sc.Panel7.BackColor
                Panel12.BackColor = sc.Panel8.BackColor
                Panel13.BackColor = sc.Panel1.BackColor
                Panel14.BackColor = sc.Panel2.BackColor
                Panel15.BackColor = sc.Panel3.BackColor
                Panel16.BackColor = sc.Panel4.BackColor
                Panel17.BackColor = sc.Panel5.BackColor
                Panel18.BackColor = sc.Panel6.BackColor
                Panel19.BackColor = sc.Panel7.BackColor
                Panel20.BackColor = sc.Panel8.BackColor
                Panel21.BackColor = sc.Panel1.BackColor
                Panel22.BackColor = sc.Panel2.BackColor
                Panel23.BackColor = sc.Panel3.BackColor
                Panel24.BackColor = sc.Panel4.BackColor
                Panel25.BackColor = sc.Panel5.BackColor
                Panel26.BackColor = sc.Panel6.BackColor
                Panel27.BackColor = sc.Panel7.BackColor
                Panel28.BackColor = sc.Panel8.BackColor
                Panel29.BackColor = sc.Panel1.BackColor
                Panel30.BackColor = sc.Panel2.BackColor
                Panel31.BackColor = sc.Panel3.BackColor
                Panel32.BackColor = sc.Panel4.BackColor
                Panel33.BackColor = sc.Panel5.BackColor
                Panel34.BackColor = sc.Panel6.BackColor
                Panel35.BackColor = sc.Panel7.BackColor
            ElseIf Panel1.BackColor = sc.Panel5.BackColor Then
                Panel1.BackColor = sc.Panel6.BackColor
                Panel2.BackColor = sc.Panel7.BackColor
                Panel3.BackColor = sc.Panel8.BackColor
                Panel4.BackColor = sc.Panel1.BackColor
                Panel5.BackColor = sc.Panel2.BackColor
                Panel6.BackColor = sc.Panel3.BackColor
                Panel7.BackColor = sc.Panel4.BackColor
                Panel8.BackColor = sc.Panel5.BackColor
                Panel9.BackColor = sc.Panel6.BackColor
                Panel10.BackColor = sc.Panel7.BackColor
                Panel11.BackColor = sc.Panel8.BackColor
                Panel12.BackColor = sc.Panel1.BackColor
                Panel13.BackColor = sc.Panel2.BackColor
                Panel14.BackColor = sc.Panel3.BackColor
                Panel15.BackColor = sc.Panel4.BackColor
                Panel16.BackColor = sc.Panel5.BackColor
                Panel17.BackColor = sc.Panel6.BackColor
                Panel18.BackColor = sc.Panel7.BackColor
                Panel19.BackColor = sc.Panel8.BackColor
                Panel20.BackColor = sc.Panel1.BackColor
                Panel21.BackColor = sc.Panel2.BackColor
                Panel22.BackColor = sc.Panel3.BackColor
                Panel23.BackColor = sc.Panel4.BackColor
                Panel24.BackColor = sc.Panel5.BackColor
                Panel25.BackColor = sc.Panel6.BackColor
                Panel26.BackColor = sc.Panel7.BackColor
                Panel27.BackColor = sc.Panel8.BackColor
                Panel28.BackColor = sc.Panel1.BackColor
                Panel29.BackColor = sc.Panel2.BackColor
                Panel30.BackColor = sc.Panel3.BackColor
                Panel31.BackColor = sc.Panel4.BackColor
                Panel32.BackColor = sc.Panel5.BackColor
                Panel33.BackColor = sc.Panel6.BackColor
                Panel34.BackColor = sc.Panel7.BackColor
                Panel35.BackColor = sc.Panel8.BackColor
            ElseIf Panel1.BackColor = sc.Panel6.BackColor Then
                Panel1.BackColor = sc.Panel7.BackColor
                Panel2.BackColor = sc.Panel8.BackColor
                Panel3.BackColor = sc.Panel1.BackColor
                Panel4.BackColor = sc.Panel2.BackColor
                Panel5.BackColor = sc.Panel3.BackColor
                Panel6.BackColor = sc.Panel4.BackColor
                Panel7.BackColor = sc.Panel5.BackColor
                Panel8.BackColor = sc.Panel6.BackColor
                Panel9.BackColor = sc.Panel7.BackColor
                Panel10.BackColor = sc.Panel8.BackColor
                Panel11.BackColor = sc.Panel1.BackColor
                Panel12.BackColor = sc.Panel2.BackColor
                Panel13.BackColor = sc.Panel3.BackColor
                Panel14.BackColor = sc.Panel4.BackColor
                Panel15.BackColor = sc.Panel5.BackColor
                Panel16.BackColor = sc.Panel6.BackColor
                Panel17.BackColor = sc.Panel7.BackColor
                Panel18.BackColor = sc.Panel8.BackColor
                Panel19.BackColor = sc.Panel1.BackColor
                Panel20.BackColor = sc.Panel2.BackColor
                Panel21.BackColor = sc.Panel3.BackColor
                Panel22.BackColor = sc.Panel4.BackColor
                Panel23.BackColor = sc.Panel5.BackColor
                Panel24.BackColor = sc.Panel6.BackColor
                Panel25.BackColor = sc.Panel7.BackColor
                Panel26.BackColor = sc.Panel8.BackColor
                Panel27.BackColor = sc.Panel1.BackColor
                Panel28.BackColor = sc.Panel2.BackColor
                Panel29.BackColor = sc.Panel3.BackColor
                Panel30.BackColor = sc.Panel4.BackColor
                Panel31.BackColor = sc.Panel5.BackColor
                Panel32.BackColor = sc.Panel6.BackColor
                Panel33.BackColor = sc.Panel7.BackColor
                Panel34.BackColor = sc.Panel8.BackColor
                Panel35.BackColor = sc.Panel1.BackColor
            ElseIf Panel1.BackColor = sc.Panel7.BackColor Then
                Panel1.BackColor = sc.Panel8.BackColor
                Panel2.BackColor = sc.Panel1.BackColor
                Panel3.BackColor = sc.Panel2.BackColor
                Panel4.BackColor = sc.Panel3.BackColor
                Panel5.BackColor = sc.Panel4.BackColor
                Panel6.BackColor = sc.Panel5.BackColor
                Panel7.BackColor = sc.Panel6.BackColor
                Panel8.BackColor = sc.Panel7.BackColor
                Panel9.BackColor = sc.Panel8.BackColor
                Panel10.BackColor = sc.Panel1.BackColor
                Panel11.BackColor = sc.Panel2.BackColor
                Panel12.BackColor = sc.Panel3.BackColor
                Panel13.BackColor = sc.Panel4.BackColor
                Panel14.BackColor = sc.Panel5.BackColor
                Panel15.BackColor = sc.Panel6.BackColor
                Panel16.BackColor = sc.Panel7.BackColor
                Panel17.BackColor = sc.Panel8.BackColor
                Panel18.BackColor = sc.Panel1.BackColor
                Panel19.BackColor = sc.Panel2.BackColor
                Panel20.BackColor = sc.Panel3.BackColor
                Panel21.BackColor = sc.Panel4.BackColor
                Panel22.BackColor = sc.Panel5.BackColor
                Panel23.BackColor = sc.Panel6.BackColor
                Panel24.BackColor = sc.Panel7.BackColor
                Panel25.BackColor = sc.Panel8.BackColor
                Panel26.BackColor = sc.Panel1.BackColor
                Panel27.BackColor = sc.Panel2.BackColor
                Panel28.BackColor = sc.Panel3.BackColor
                Panel29.BackColor = sc.Panel4.BackColor
                Panel30.BackColor = sc.Panel5.BackColor
                Panel31.BackColor = sc.Panel6.BackColor
                Panel32.BackColor = sc.Panel7.BackColor
                Panel33.BackColor = sc.Panel8.BackColor
                Panel34.BackColor = sc.Panel1.BackColor
                Panel35.BackColor = sc.Panel2.BackColor
            ElseIf Panel1.BackColor = sc.Panel8.BackColor Then
                Panel1.BackColor = sc.Panel1.BackColor
                Panel2.BackColor = sc.Panel2.BackColor
                Panel3.BackColor = sc.Panel3.BackColor
                Panel4.BackColor = sc.Panel4.BackColor
                Panel5.BackColor = sc.Panel5.BackColor
                Panel6.BackColor = sc.Panel6.BackColor
                Panel7.BackColor = sc.Panel7.BackColor
                Panel8.BackColor = sc.Panel8.BackColor
                Panel9.BackColor = sc.Panel1.BackColor
                Panel10.BackColor = sc.Panel2.BackColor
                Panel11.BackColor = sc.Panel3.BackColor
                Panel12.BackColor = sc.Panel4.BackColor
                Panel13.BackColor = sc.Panel5.BackColor
                Panel14.BackColor = sc.Panel6.BackColor
                Panel15.BackColor = sc.Panel7.BackColor
                Panel16.BackColor = sc.Panel8.BackColor
                Panel17.BackColor = sc.Panel1.BackColor
                Panel18.BackColor = sc.Panel2.BackColor
                Panel19.BackColor = sc.Panel3.BackColor
                Panel20.BackColor = sc.Panel4.BackColor
                Panel21.BackColor = sc.Panel5.BackColor
                Panel22.BackColor = sc.Panel6.BackColor
                Panel23.BackColor = sc.Panel7.BackColor
                Panel24.BackColor = sc.Panel8.BackColor
                Panel25.BackColor = sc.Panel1.BackColor
                Panel26.BackColor = sc.Panel2.BackColor
                Panel27.BackColor = sc.Panel3.BackColor
                Panel28.BackColor = sc.Panel4.BackColor
                Panel29.BackColor = sc.Panel5.BackColor
                Panel30.BackColor = sc.Panel6.BackColor
                Panel31.BackColor = sc.Panel7.BackColor
                Panel32.BackColor = sc.Panel8.BackColor
                Panel33.BackColor = sc.Panel1.BackColor
                Panel34.BackColor = sc.Panel2.BackColor
                Panel35.BackColor = sc.Panel3.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes eight distinct colors into sc.Panel1 to sc.Panel8, the palette that every mode reads
    ''' on each step, so the floor shows them from the next step on.
    ''' </summary>
    Private Sub DiscoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DiscoToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Red
        sc.Panel2.BackColor = Color.Orange
        sc.Panel3.BackColor = Color.Yellow
        sc.Panel4.BackColor = Color.Lime
        sc.Panel5.BackColor = Color.Blue
        sc.Panel6.BackColor = Color.Purple
        sc.Panel7.BackColor = Color.DarkBlue
        sc.Panel8.BackColor = Color.Pink
        ' Setting Panel1 to entry 1 puts the floor at a known position in the new palette. Without
        ' it, Panel1 could still hold a color from the old palette and match nothing, leaving the
        ' X and pulse modes painting Color.Empty and the diagonal mode frozen.
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    ''' <summary>
    ''' The Neon palette's eight colors are all different (Pink and HotPink are separate named
    ''' colors), so every match branch in every mode can be reached.
    ''' </summary>
    Private Sub NeonToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NeonToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Pink
        sc.Panel2.BackColor = Color.Orange
        sc.Panel3.BackColor = Color.Yellow
        sc.Panel4.BackColor = Color.Lime
        sc.Panel5.BackColor = Color.LightBlue
        sc.Panel6.BackColor = Color.HotPink
        sc.Panel7.BackColor = Color.Red
        sc.Panel8.BackColor = Color.Cyan
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    ''' <summary>
    ''' The Police palette repeats red (entries 1 and 7) and blue (entries 2 and 8), and each step
    ''' takes the first equal entry in its own test order. A red Panel1 is read as entry 1 in every
    ''' mode. A blue Panel1 is read as entry 2 in the pulse and diagonal modes, but as entry 8 in
    ''' the X mode, which tests entry 8 first. The X mode therefore loops through only three frames:
    ''' red, then white, then dark blue in Panel1, and back to red.
    ''' </summary>
    Private Sub PoliceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PoliceToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Red
        sc.Panel2.BackColor = Color.Blue
        sc.Panel3.BackColor = Color.White
        sc.Panel4.BackColor = Color.DarkRed
        sc.Panel5.BackColor = Color.DarkBlue
        sc.Panel6.BackColor = Color.Black
        sc.Panel7.BackColor = Color.Red
        sc.Panel8.BackColor = Color.Blue
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    ''' <summary>
    ''' The Strobe palette alternates black and white, so entry k+2 always equals entry k. The X
    ''' mode, which advances two entries, shows a fixed white X on black, while the pulse and
    ''' diagonal modes swap black and white on each step.
    ''' </summary>
    Private Sub StrobeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StrobeToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Black
        sc.Panel2.BackColor = Color.White
        sc.Panel3.BackColor = Color.Black
        sc.Panel4.BackColor = Color.White
        sc.Panel5.BackColor = Color.Black
        sc.Panel6.BackColor = Color.White
        sc.Panel7.BackColor = Color.Black
        sc.Panel8.BackColor = Color.White
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    ''' <summary>
    ''' The Blacklight palette has purple on the odd entries and black on the even ones, so it
    ''' behaves like the Strobe palette: the X mode holds a black X on a purple field, and the other
    ''' two modes swap the two colors each step.
    ''' </summary>
    Private Sub BlacklightToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BlacklightToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Purple
        sc.Panel2.BackColor = Color.Black
        sc.Panel3.BackColor = Color.Purple
        sc.Panel4.BackColor = Color.Black
        sc.Panel5.BackColor = Color.Purple
        sc.Panel6.BackColor = Color.Black
        sc.Panel7.BackColor = Color.Purple
        sc.Panel8.BackColor = Color.Black
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    ''' <summary>
    ''' Like the other palette items, this one changes only the palette and Panel1; it touches no
    ''' timer and leaves sc.TextBox7 alone.
    ''' </summary>
    Private Sub SlowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SlowToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.DarkRed
        sc.Panel2.BackColor = Color.Brown
        sc.Panel3.BackColor = Color.Gold
        sc.Panel4.BackColor = Color.Green
        sc.Panel5.BackColor = Color.DarkBlue
        sc.Panel6.BackColor = Color.Purple
        sc.Panel7.BackColor = Color.DarkCyan
        sc.Panel8.BackColor = Color.Black
        Panel1.BackColor = sc.Panel1.BackColor
    End Sub
    ''' <summary>
    ''' Starts automatic stepping. Key presses step the floor whether or not Timer1 runs, so Stop
    ''' below halts only the ticks.
    ''' </summary>
    Private Sub StartToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StartToolStripMenuItem.Click
        Timer1.Start()
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopToolStripMenuItem.Click
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Lowers the number in sc.TextBox7 by 10. Nothing happens when the text is not numeric or is
    ''' exactly the string 10. The test compares text, so 10 stops the decrease only when the value
    ''' reaches it in steps of 10, as in 50, 40, 30, 20, 10.
    ''' </summary>
    Private Sub FasterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FasterToolStripMenuItem.Click
        If sc.TextBox7.Text = "10" OrElse Not IsNumeric(sc.TextBox7.Text) Then
        Else
            ' With text on one side and a number on the other, VB's -= converts the text to a
            ' number, subtracts, and writes the result back as text: 40 becomes 30.
            sc.TextBox7.Text -= 10
        End If
    End Sub

    ''' <summary>
    ''' Raises the number in sc.TextBox7 by 10, with no upper limit; text that is not numeric is
    ''' left as it is.
    ''' </summary>
    Private Sub SlowerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SlowerToolStripMenuItem.Click
        ' Because one operand is numeric, VB's + adds rather than joins the two, so 40 becomes 50,
        ' not 4010.
        If IsNumeric(sc.TextBox7.Text) Then sc.TextBox7.Text += 10
    End Sub

    ''' <summary>
    ''' Starts sc's functiontimer, speedtimer and colortimer together; they are separate from
    ''' Timer1, which drives this form's steps.
    ''' </summary>
    Private Sub StartToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StartToolStripMenuItem1.Click
        sc.functiontimer.Start()
        sc.speedtimer.Start()
        sc.colortimer.Start()
    End Sub

    ''' <summary>
    ''' Stops the same three timers and also sc.autofunctioncheck, which the start item above leaves
    ''' as it is.
    ''' </summary>
    Private Sub StopToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopToolStripMenuItem1.Click
        sc.functiontimer.Stop()
        sc.speedtimer.Stop()
        sc.colortimer.Stop()
        sc.autofunctioncheck.Stop()
    End Sub

    ''' <summary>
    ''' Switches to the strobe form: it is placed on the second display and shown, then this form
    ''' closes. The Load handler closes strobe again when the floor is next loaded.
    ''' </summary>
    Private Sub StrobeToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StrobeToolStripMenuItem1.Click
        ' A manual start position makes the form use the Location set below instead of one chosen
        ' by the system.
        strobe.StartPosition = FormStartPosition.Manual
        ' SecondScreen is the second entry in Screen.AllScreens, or the only one when a single
        ' display is attached.
        ' Places the form 100 pixels right and down from the top-left corner of that display.
        strobe.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        strobe.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same switch as the strobe item, for the squareflash form, which the Load handler
    ''' likewise closes when the floor loads.
    ''' </summary>
    Private Sub SquareFlashToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SquareFlashToolStripMenuItem.Click
        squareflash.StartPosition = FormStartPosition.Manual
        ' The same display as the strobe item.
        squareflash.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        squareflash.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns to the floor: shows this form and closes the strobe and squareflash forms, the same
    ''' pair that Load closes.
    ''' </summary>
    Private Sub DanceFloorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DanceFloorToolStripMenuItem.Click
        Me.Show()
        strobe.Close()
        squareflash.Close()
    End Sub

    ''' <summary>
    ''' The mode items set sc.dfmode, the value every step tests. The change takes effect at the
    ''' next tick or key press, and the panels keep their colors until then; the label text is the
    ''' only other effect.
    ''' </summary>
    Private Sub XToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XToolStripMenuItem.Click
        sc.dfmode = "X"
        sc.Label19.Text = "Current Setting: X Marks The Spot"
    End Sub

    ''' <summary>
    ''' DL selects the diagonal block. Panel1 keeps its color across the switch, so the diagonal
    ''' starts from whatever entry Panel1 shows.
    ''' </summary>
    Private Sub DiagonalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DiagonalToolStripMenuItem.Click
        sc.dfmode = "DL"
        sc.Label19.Text = "Current Setting: Diagonal Line"
    End Sub

    ''' <summary>
    ''' SP selects the square-pulse block; like the other mode items, it leaves the palette and
    ''' Panel1 as they are.
    ''' </summary>
    Private Sub PulseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PulseToolStripMenuItem.Click
        sc.dfmode = "SP"
        sc.Label19.Text = "Current Setting: Square Pulse"
    End Sub
End Class
