Imports System.Configuration
Imports Xunit.Abstractions
Imports Xunit.Sdk

<Assembly: Xunit.TestFramework("Tests.TestSetup", "Tests")>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs once before the tests. Mono's settings provider reads no config file when the process has
''' no entry assembly, as in the test host, so the parts' connection strings are taken here from
''' Tests.dll.config, which is the program's App.config. Forms are made one test at a time.
''' </summary>
Public Class TestSetup
    Inherits XunitTestFramework

    Public Sub New(ByVal sink As IMessageSink)
        MyBase.New(sink)
        For Each name As String In New String() {"OPDConnectionString", "GARLELIA_DatasetConnectionString"}
            VeldaBex.My.MySettings.Default(name) = ConfigurationManager.ConnectionStrings("VeldaBex.My.MySettings." & name).ConnectionString
        Next
        AdminPassControle.My.MySettings.Default("OPDConnectionString") = ConfigurationManager.ConnectionStrings("AdminPassControle.My.MySettings.OPDConnectionString").ConnectionString
    End Sub
End Class
