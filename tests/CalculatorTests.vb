Imports System.Reflection

Public Class CalculatorTests

    ''' <summary>Needs stubs/ on PATH, as the README's commands put it.</summary>
    <Fact>
    Public Sub YellowButtonStartsCalculator()
        Using overview As New Bruch00()
            Click(overview.Rechner)
            Dim calc As Process = GetType(Bruch00).GetField("p", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(overview)
            Try
                Assert.False(calc.HasExited)
                Assert.EndsWith("xcalc", calc.ProcessName)
            Finally
                calc.Kill()
            End Try
        End Using
    End Sub

End Class
