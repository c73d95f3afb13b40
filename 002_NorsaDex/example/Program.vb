''' <summary>
''' Opens the NorsaDex dialog its argument names, IPvalidate, UserLogin or Schedule; App.config
''' names the Ethernet board.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim dialogs As New Dictionary(Of String, Func(Of Form)) From {
            {"IPvalidate", Function() New IPvalidate},
            {"UserLogin", Function() New UserLogin},
            {"Schedule", Function() New Schedule}}
        Application.Run(dialogs(args(0))())
    End Sub
End Module
