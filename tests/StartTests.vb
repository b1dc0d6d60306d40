Imports System.Collections
Imports System.Reflection
Imports System.Resources
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub ProgramHoldsTheCompiledPageThatStartupUriNames()
        Dim program As Assembly = Assembly.Load("MOUSESIMULATOR")
        Dim keys As New List(Of String)
        ' WPF stores compiled XAML pages as lowercase .baml entries in the assembly's g.resources
        ' stream; the test checks only that the entry exists, not its content.
        Using reader As New ResourceReader(program.GetManifestResourceStream("MOUSESIMULATOR.g.resources"))
            For Each entry As DictionaryEntry In reader
                keys.Add(CStr(entry.Key))
            Next
        End Using
        Assert.Contains("mainwindow.baml", keys)
    End Sub
End Class
