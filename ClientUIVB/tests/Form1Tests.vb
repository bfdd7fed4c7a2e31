Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub Form1HoldsEachDeclaredControl()
        Using form As New Form1()
            Dim declared = GetType(Form1).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            Dim controls = declared.Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).ToList()
            Assert.Equal(157, controls.Count)
            For Each p In controls
                Dim ctl = DirectCast(p.GetValue(form), Control)
                Assert.True(ctl IsNot Nothing AndAlso form.Contains(ctl), p.Name)
            Next
        End Using
    End Sub

End Class
