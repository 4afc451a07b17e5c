''' <summary>
''' This is the About dialog. main fills its texts from the language block and shows it through
''' the default instance.
''' </summary>
Public NotInheritable Class about2

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
