Public Class RadioplayerInformationen

    ' Zeigt die Informationen des laufenden Senders, die das Hauptfenster in Radioinformation sammelt.
    Private Sub Aktualisieren_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, Aktualisieren.Tick
        Senderinformation.Text = WebradioS.Radioinformation
    End Sub

End Class
