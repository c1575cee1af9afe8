Imports System.Reflection

Public Class CalculatorTests

    ''' <summary>Needs stubs/ on PATH, as the README's commands put it.</summary>
    <Fact>
    Public Sub YellowButtonStartsCalculator()
        Using overview As New Bruch00()
            Click(overview.Rechner)
            Dim calc As Process = GetType(Bruch00).GetField("p", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(overview)
            Try
                ' The stand-in script replaces itself with xcalc a moment after the start; Mono keeps
                ' the first name it read, so each look takes a new Process.
                Threading.SpinWait.SpinUntil(Function() calc.HasExited OrElse Process.GetProcessById(calc.Id).ProcessName.EndsWith("xcalc"), 5000)
                Assert.False(calc.HasExited)
                Assert.EndsWith("xcalc", Process.GetProcessById(calc.Id).ProcessName)
            Finally
                calc.Kill()
            End Try
        End Using
    End Sub

End Class
