''' <summary>
''' Does the game's part: shows the high-score table, offers it a score given as the first
''' argument, or shows the help dialog when that argument is "help".
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        If args.Length > 0 AndAlso args(0) = "help" Then
            Dim help As New fclsHelp
            help.ShowDialog()
            Return
        End If

        Dim ath As New fclsATH
        ath.LoadATH()
        ath.LineUpScores()
        If args.Length > 0 AndAlso CShort(args(0)) > ath.Trigger Then
            ath.Trigger = CShort(args(0))
            ath.NewMember = True
        End If
        ath.ShowDialog()
    End Sub
End Module
