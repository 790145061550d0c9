' Holds the console's show settings and the handlers that act on the dance floor and the social
' request window. Picking a texture in ComboBox2 either clears the background image of
' dancefloor's 35 panels or gives each of them the same embedded image. ComboBox3 and TextBox9
' store the chosen network and account name in the public fields rmedia and rname, where other
' code can read them. The Request button opens the SocialRequest form on the second display, using
' SecondScreen from the screencap module. The remaining public fields hold flash mode, floor
' pattern, automatic state and song ID duration.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class sc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any sc handler attach to these panels with a Handles clause instead of
    ''' calling AddHandler at run time.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Left as Nothing until ComboBox3 first shows Facebook or Twitter, and only ever set to "FB"
    ''' or "TW" by this class.
    ''' </summary>
    Public rmedia As String 'social type, whether facebook or twitter
    ''' <summary>
    ''' Overwritten on every change to TextBox9, so it always matches the box's current text and
    ''' becomes an empty string when the box is cleared.
    ''' </summary>
    Public rname As String 'social media name
    ''' <summary>
    ''' Integer fields start at 0, so without an assignment the console begins in the random colour
    ''' per key mode.
    ''' </summary>
    Public flash As Integer 'flash mode, 0 a random colour per key, 1 the colour held while a key is down
    Public dfmode As String = "X" 'dance floor pattern, "X", "SP" or "DL"
    ''' <summary>
    ''' Starts as False, so no automatic show is marked as running when the form opens.
    ''' </summary>
    Public automatic As Boolean 'automatic show running
    ''' <summary>
    ''' 10000 milliseconds is ten seconds; a value of 5000 would keep the song ID up for five.
    ''' </summary>
    Public songidtime As Integer = 10000 'milliseconds the song ID stays up

    ''' <summary>
    ''' Compares the selection against four fixed captions in separate If blocks rather than ElseIf,
    ''' so at most one block can match. An item matching none of them leaves the floor's images as
    ''' they were. Each block writes all 35 panels, so a texture change never leaves the floor half
    ''' one texture and half another.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        'ComboBox2 handles texture selection


        If ComboBox2.SelectedItem = "None" Then 'remove textures

            ' With BackgroundImage cleared, each panel shows only its BackColor, so any colour set
            ' on the floor tiles elsewhere remains visible.
            dancefloor.Panel1.BackgroundImage = Nothing
            dancefloor.Panel2.BackgroundImage = Nothing
            dancefloor.Panel3.BackgroundImage = Nothing
            dancefloor.Panel4.BackgroundImage = Nothing
            dancefloor.Panel5.BackgroundImage = Nothing
            dancefloor.Panel6.BackgroundImage = Nothing
            dancefloor.Panel7.BackgroundImage = Nothing
            dancefloor.Panel8.BackgroundImage = Nothing
            dancefloor.Panel9.BackgroundImage = Nothing
            dancefloor.Panel10.BackgroundImage = Nothing
            dancefloor.Panel11.BackgroundImage = Nothing
            dancefloor.Panel12.BackgroundImage = Nothing
            dancefloor.Panel13.BackgroundImage = Nothing
            dancefloor.Panel14.BackgroundImage = Nothing
            dancefloor.Panel15.BackgroundImage = Nothing
            dancefloor.Panel16.BackgroundImage = Nothing
            dancefloor.Panel17.BackgroundImage = Nothing
            dancefloor.Panel18.BackgroundImage = Nothing
            dancefloor.Panel19.BackgroundImage = Nothing
            dancefloor.Panel20.BackgroundImage = Nothing
            dancefloor.Panel21.BackgroundImage = Nothing
            dancefloor.Panel22.BackgroundImage = Nothing
            dancefloor.Panel23.BackgroundImage = Nothing
            dancefloor.Panel24.BackgroundImage = Nothing
            dancefloor.Panel25.BackgroundImage = Nothing
            dancefloor.Panel26.BackgroundImage = Nothing
            dancefloor.Panel27.BackgroundImage = Nothing
            dancefloor.Panel28.BackgroundImage = Nothing
            dancefloor.Panel29.BackgroundImage = Nothing
            dancefloor.Panel30.BackgroundImage = Nothing
            dancefloor.Panel31.BackgroundImage = Nothing
            dancefloor.Panel32.BackgroundImage = Nothing
            dancefloor.Panel33.BackgroundImage = Nothing
            dancefloor.Panel34.BackgroundImage = Nothing
            dancefloor.Panel35.BackgroundImage = Nothing

        End If

        ' Glass, Chrome and Plastic follow the same pattern and differ only in which embedded
        ' resource they assign.
        If ComboBox2.SelectedItem = "Glass" Then 'switch to requested texture

            ' Each read of a My.Resources image property gets the image from the resource manager,
            ' so every panel gets its own image object instead of sharing one.
            dancefloor.Panel1.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel2.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel3.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel4.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel5.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel6.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel7.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel8.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel9.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel10.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel11.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel12.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel13.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel14.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel15.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel16.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel17.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel18.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel19.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel20.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel21.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel22.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel23.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel24.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel25.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel26.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel27.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel28.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel29.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel30.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel31.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel32.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel33.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel34.BackgroundImage = My.Resources.sc_dancefloor_glass
            dancefloor.Panel35.BackgroundImage = My.Resources.sc_dancefloor_glass

        End If

        ' Like the Glass block, this one replaces whatever image each panel had before, so
        ' switching directly from one texture to another needs no pass through None.
        If ComboBox2.SelectedItem = "Chrome" Then 'switch to requested texture

            dancefloor.Panel1.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel2.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel3.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel4.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel5.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel6.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel7.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel8.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel9.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel10.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel11.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel12.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel13.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel14.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel15.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel16.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel17.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel18.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel19.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel20.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel21.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel22.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel23.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel24.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel25.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel26.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel27.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel28.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel29.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel30.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel31.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel32.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel33.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel34.BackgroundImage = My.Resources.sc_dancefloor_chrome
            dancefloor.Panel35.BackgroundImage = My.Resources.sc_dancefloor_chrome

        End If


        ' Same panel range as the other blocks, Panel1 to Panel35; a panel added to dancefloor
        ' needs a line in each of these four blocks.
        If ComboBox2.SelectedItem = "Plastic" Then 'switch to requested texture

            dancefloor.Panel1.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel2.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel3.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel4.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel5.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel6.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel7.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel8.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel9.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel10.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel11.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel12.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel13.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel14.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel15.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel16.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel17.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel18.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel19.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel20.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel21.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel22.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel23.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel24.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel25.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel26.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel27.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel28.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel29.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel30.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel31.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel32.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel33.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel34.BackgroundImage = My.Resources.sc_dancefloor_plastic
            dancefloor.Panel35.BackgroundImage = My.Resources.sc_dancefloor_plastic

        End If

    End Sub

    ''' <summary>
    ''' Reads Text rather than SelectedItem, and any text other than the two captions leaves rmedia
    ''' at its previous value instead of clearing it.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        'ComboBox3 handles social media type selection

        If ComboBox3.Text = "Facebook" Then 'facebook
            ' The short code is what gets stored, not the caption, so code reading rmedia must
            ' compare against "FB" and "TW".
            rmedia = "FB"
        ElseIf ComboBox3.Text = "Twitter" Then 'twitter
            ' Choosing Twitter after Facebook overwrites the field, so only the latest choice is
            ' kept.
            rmedia = "TW"

        End If

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so rname has no separate confirm step and holds partial text while
    ''' the user is still typing.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        rname = TextBox9.Text
    End Sub

    ''' <summary>
    ''' Opens the request window positioned against the second display rather than the one this
    ''' console is on, unless that is the only one.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        '"Request" button, used to show the social media request control
        SocialRequest.StartPosition = FormStartPosition.Manual
        ' SecondScreen is simply the second display in the order the system reports them, or
        ' the only one when a single display is attached.
        ' Offsets the screen's top-left corner 100 pixels upward. For example, bounds starting at
        ' (1920, 0) place the form at (1920, -100), so its top edge begins above that screen.
        ' StartPosition must already be Manual at this point, or Windows Forms ignores Location
        ' and positions the form itself.
        SocialRequest.Location = SecondScreen().Bounds.Location + New Point(0, -100)
        ' Show opens the window modeless, so this console keeps taking input while the request
        ' window is on screen.
        SocialRequest.Show()

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler or called directly.
    ''' </summary>
    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only calls Stop on autofunctioncheck. The automatic field and the other settings keep
        ' their values.
        autofunctioncheck.Stop()

    End Sub
End Class
