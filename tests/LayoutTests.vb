Public Class LayoutTests

    ''' <summary>Every page, shown as the program shows it, holds each of its controls inside its client area.</summary>
    <Fact>
    Public Sub PagesHoldTheirControls()
        For Each pageType As Type In GetType(Bruch00).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Form)))
            Using page As Form = Activator.CreateInstance(pageType)
                page.Show()
                For Each control As Control In page.Controls
                    Assert.True(page.ClientRectangle.Contains(control.Bounds), $"{pageType.Name}.{control.Name} {control.Bounds} outside {page.ClientRectangle}")
                Next
            End Using
        Next
    End Sub

End Class
