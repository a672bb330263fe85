''' <summary>
''' The forms' resources: every form or user control whose designer reads its .resx builds, so each
''' image and icon its InitializeComponent asks for is found.
''' </summary>
<TestFixture>
Public Class FormsTests

    <Test>
    Public Sub ChaqueFormeAvecRessourcesSeConstruit()
        Dim asm = GetType(Principale).Assembly
        Dim formes = asm.GetTypes().Where(Function(t) GetType(ContainerControl).IsAssignableFrom(t) AndAlso
                                                      asm.GetManifestResourceInfo(t.FullName & ".resources") IsNot Nothing).ToList()
        Dim echecs As New List(Of String)
        For Each t In formes
            Try
                CType(Activator.CreateInstance(t), IDisposable).Dispose()
            Catch ex As Exception
                echecs.Add(t.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Assert.That(formes, [Is].Not.Empty)
        Assert.That(echecs, [Is].Empty)
    End Sub
End Class
