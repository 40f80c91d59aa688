''' <summary>
''' Main window that reads Stuff\blinds.xml beside the application on load to show the current
''' blinds, and whose Blinds button opens the Blinds1 dialog modally.
''' </summary>
Public Class Holdem

    Private Sub Holdem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BlindUp()
    End Sub

    Private Sub Blinds_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blinds_Button.Click
        Using f As New Blinds1
            ' ShowDialog blocks until the dialog closes, and Using then disposes it, so each click
            ' builds a fresh dialog.
            f.ShowDialog(Me)
        End Using
    End Sub

    ' Shows the blinds of the first level in Stuff\blinds.xml, the level a game starts at.
    Public Sub BlindUp()
        Dim ds As New DataSet
        ds.ReadXml(My.Application.Info.DirectoryPath + "\Stuff\blinds.xml")
        Dim t As DataTable = ds.Tables("Blind")
        If t.Rows.Count = 0 Then
            BlindsLabel.Text = "Blinds: none"
        Else
            ' Only row 0 is read, so rows 5/10 and 10/20 give "Blinds: 5/10".
            BlindsLabel.Text = "Blinds: " & t.Rows(0)("SmallBlind") & "/" & t.Rows(0)("BigBlind")
        End If
    End Sub

End Class
