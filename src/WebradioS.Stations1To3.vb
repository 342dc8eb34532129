' Three click handlers each tune the shared embedded media player to a fixed stream, but only
' while the status label Auslesen1 shows lime, yellow or red. When they switch, they hide the
' error label, put both play/stop controls into a red "Pause" look, and write a status sentence
' and the station name into Auslesen1 and Auslesen2. Each handler then copies the player URL and
' both label texts into My.Settings and saves them, so the settings always hold the last state
' shown.
Imports WMPLib
Imports System.Xml.XPath
Imports System.Runtime.InteropServices

Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every handler below; assigning its URL replaces whatever stream it was set to
    ''' before.
    ''' </summary>
    Public WithEvents AxRadioPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Public WithEvents Radiosender As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' A switch leaves Auslesen1 lime, so later clicks on any of these buttons keep switching
    ''' stations. Any other colour blocks the switch but not the settings write at the end.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            If (Auslesen1.ForeColor = Color.Lime) Or _
           (Auslesen1.ForeColor = Color.Yellow) Or _
           (Auslesen1.ForeColor = Color.Red) Then

                ErrorAuslesen.Visible = False
                AxRadioPlayer1.URL = "http://listen.technobase.fm/tunein-dsl-asx"

                ' The button and the menu item are kept in step so both show "Pause" while a
                ' stream is selected.
                Play_Stop_Musikplay.BackColor = Color.Red
                PlayStopToolStripMenuItem.BackColor = Color.Red
                Play_Stop_Musikplay.ForeColor = Color.Gold
                PlayStopToolStripMenuItem.ForeColor = Color.Cyan
                Play_Stop_Musikplay.Text = "Pause"
                PlayStopToolStripMenuItem.Text = "Pause"
                Auslesen1.ForeColor = Color.Lime
                Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
                Auslesen2.ForeColor = Color.Gold
                Auslesen2.Text = "TECHNOBASE."
            End If
        Catch ex As Exception

        End Try
        ' This runs whether or not the switch happened, so an unchanged URL and unchanged texts
        ' are simply written back.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text

        ' Save persists Save2 to Save4, and Reload then rereads the stored values into
        ' My.Settings.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This is the same colour check as in Button1_Click, but without a Try. An exception
        ' here skips the settings save below.
        If (Auslesen1.ForeColor = Color.Lime) Or _
                (Auslesen1.ForeColor = Color.Yellow) Or _
                (Auslesen1.ForeColor = Color.Red) Then

            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://217.151.154.57:80/stream1/livestream.mp3"

            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "RADIO 7."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text

        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' This follows the same check, switch and save order as the two handlers above, with a third
    ''' stream and label text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (Auslesen1.ForeColor = Color.Lime) Or _
                (Auslesen1.ForeColor = Color.Yellow) Or _
                (Auslesen1.ForeColor = Color.Red) Then

            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://listen.dancetime.fm"

            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "DANCE-TIME(FM)."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text

        My.Settings.Save()
        My.Settings.Reload()
    End Sub

End Class
