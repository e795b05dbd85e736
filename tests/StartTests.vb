''' <summary>
''' Creates the application object by reflection, runs OnCreateMainForm as startup would, and checks
''' that the MainForm it sets is a BusinessInfo.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartMakesBusinessInfoTheMainForm()
        Dim appType As Type = GetType(VeldaBex.BusinessInfo).Assembly.GetType("VeldaBex.My.MyApplication")
        ' Passing True lets Activator use a non-public constructor.
        Dim app As Object = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = CType(appType.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(app, Nothing), Form)
        Assert.IsType(Of VeldaBex.BusinessInfo)(main)
    End Sub
End Class
