''' <summary>
''' Voert alle tests van deze assembly uit op de hoofdthread (de vensters van Form1 horen bij één
''' thread) en geeft het aantal mislukte tests als afsluitcode. Een eigen uitvoerder, omdat
''' Form1_Load het eerste argument van de opdrachtregel als routebestand leest.
''' </summary>
Module Uitvoerder
    Function Main() As Integer
        Dim uitvoerder As New NUnit.Framework.Api.NUnitTestAssemblyRunner(New NUnit.Framework.Api.DefaultTestAssemblyBuilder())
        Dim instellingen As New Dictionary(Of String, Object) From {{"NumberOfTestWorkers", 0}}
        uitvoerder.Load(GetType(Uitvoerder).Assembly, instellingen)
        Dim uitslag = uitvoerder.Run(NUnit.Framework.Internal.TestListener.NULL, NUnit.Framework.Internal.TestFilter.Empty)
        Toon(uitslag)
        Console.WriteLine("Geslaagd: {0}, mislukt: {1}", uitslag.PassCount, uitslag.FailCount)
        Return uitslag.FailCount
    End Function

    Private Sub Toon(uitslag As NUnit.Framework.Interfaces.ITestResult)
        If uitslag.HasChildren Then
            For Each kind In uitslag.Children
                Toon(kind)
            Next
        Else
            Console.WriteLine("{0}: {1}", uitslag.ResultState, uitslag.FullName)
            If uitslag.FailCount > 0 Then Console.WriteLine(uitslag.Message & vbNewLine & uitslag.StackTrace)
        End If
    End Sub
End Module
