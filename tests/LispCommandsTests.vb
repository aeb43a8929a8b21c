''' <summary>
''' Checks the guard and the help shared by the three Lisp functions.
''' </summary>
Public Class LispCommandsTests
    <Fact()> _
    Public Sub FirstArgumentOtherThan137GivesNilAndNoDialog()
        ' Any first argument other than 137 returns nil before a dialog opens.
        For Each commandLine In {"HConexoes 136", "HBlocos 0 4", "Pilint 138"}
            Assert.Equal("nil", Run(commandLine))
            Assert.False(Opened)
        Next
    End Sub

    <Fact()> _
    Public Sub ComoUsarShowsHelpAndCancelarGivesNil()
        For Each commandLine In {"HConexoes 137", "HBlocos 137 4", "Pilint 137"}
            ' Help shows one message box and leaves the dialog open for Cancelar.
            Assert.Equal("nil", Run(commandLine, Click("btn_help"), Click("btn_cancelar")))
            Assert.StartsWith("Como usar:", Assert.Single(Messages))
        Next
    End Sub
End Class
