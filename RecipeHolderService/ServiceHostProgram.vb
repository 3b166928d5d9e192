Imports System.ServiceModel

''' <summary>
''' Hosts UserServices with the endpoint of App.config until the process is stopped.
''' </summary>
Module ServiceHostProgram

    Sub Main()
        Using host As New ServiceHost(GetType(UserServices))
            host.Open()
            Console.WriteLine("RecipeHolder service listening on " & host.BaseAddresses(0).ToString())
            System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
        End Using
    End Sub

End Module
