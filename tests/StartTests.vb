Imports System.Reflection

Public Class StartTests

    ' Every form of the program that has a designer, frmMain and frmReview among them, builds its
    ' designer's controls: resources, data sets and report viewers all load (New only, no Show,
    ' so no database is touched).
    <Fact>
    Public Sub KolHaTfasimNivnim()
        Dim tfasim = GetType(frmMain).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Form)) AndAlso
            t.GetMethod("InitializeComponent", BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing).ToList()
        Assert.Contains(GetType(frmMain), tfasim)
        Assert.Contains(GetType(frmReview), tfasim)
        For Each t In tfasim
            Using frm As Form = Activator.CreateInstance(t)
                Assert.True(frm.Controls.Count > 0, t.Name)
            End Using
        Next
    End Sub

End Class
