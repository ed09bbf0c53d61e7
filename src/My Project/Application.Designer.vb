Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Chinese_Flash_Cards.FlashCards
        End Sub

    End Class

End Namespace
