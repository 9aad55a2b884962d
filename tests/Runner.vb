Imports System.Reflection

''' <summary>
''' Starts the program the way its own entry point does, through My.Application, and runs every
''' Public Sub of the modules named *Tests inside the program's message loop once the main
''' screen is up. Ends with the line "N passed, N failed".
''' </summary>
Module Runner
    Private Passed, Failed As Integer

    <STAThread>
    Function Main() As Integer
        AddHandler Application.Idle, AddressOf RunAll
        Global.ElveZo.My.MyProject.Application.Run(New String() {})
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Return If(Failed = 0 AndAlso Passed > 0, 0, 1)
    End Function

    Private Sub RunAll(sender As Object, e As EventArgs)
        RemoveHandler Application.Idle, AddressOf RunAll
        Dim Tests = From Holder In GetType(Runner).Assembly.GetTypes() Where Holder.Name.EndsWith("Tests")
                    From Test In Holder.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                    Order By Holder.Name, Test.MetadataToken Select Test
        For Each Test In Tests
            Dim Name As String = Test.DeclaringType.Name & "." & Test.Name
            Try
                Test.Invoke(Nothing, Nothing)
                Passed += 1
                Console.WriteLine("ok   " & Name)
            Catch ex As TargetInvocationException
                Failed += 1
                Console.WriteLine("FAIL " & Name & ": " & ex.InnerException.ToString())
            End Try
        Next
        MainScreen.Close()
    End Sub
End Module
