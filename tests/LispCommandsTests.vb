Public Class LispCommandsTests
    <Fact()> _
    Public Sub FirstArgumentOtherThan137GivesNilAndNoDialog()
        For Each commandLine In {"HConexoes 136", "HBlocos 0 4", "Pilint 138"}
            Assert.Equal("nil", Run(commandLine))
            Assert.False(Opened)
        Next
    End Sub

    <Fact()> _
    Public Sub ComoUsarShowsHelpAndCancelarGivesNil()
        For Each buttons In {Tuple.Create("HConexoes 137", "btn_help", "btn_cancelar"), Tuple.Create("HBlocos 137 4", "btn_help", "btn_cancelar"), Tuple.Create("Pilint 137", "btn_help", "btn_cancelar")}
            Assert.Equal("nil", Run(buttons.Item1, Click(buttons.Item2), Click(buttons.Item3)))
            Assert.StartsWith("Como usar:", Assert.Single(Messages))
        Next
    End Sub
End Class
