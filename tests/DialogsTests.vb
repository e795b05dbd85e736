Public Class DialogsTests
    ' A modal dialog runs its own message loop: a timer drives it from inside that loop.
    Private Shared Sub WhenOpen(Of T As Form)(ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                If f Is Nothing OrElse Not f.Visible Then Return
                timer.Dispose()
                act(f)
            End Sub
        timer.Start()
    End Sub

    ' PatientEntry's photo button sets G.IMG to 2: the image chosen in Browseimage lands in its photo box.
    <Fact>
    Public Sub BrowseimagePutsTheChosenImageIntoTheCallersPhoto()
        Dim file As String = IO.Path.GetTempFileName()
        Using bmp As New Drawing.Bitmap(3, 2)
            bmp.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        FormsOpenTests.SignIn()
        Dim entry = VeldaBex.My.MyProject.Forms.PatientEntry
        entry.Show()
        WhenOpen(Of VeldaBex.Browseimage)(
            Sub(b)
                b.ShowFile(file)
                b.OK.PerformClick()
            End Sub)
        entry.Button4.PerformClick()
        Assert.Equal(New Drawing.Size(3, 2), entry.PictureBox1.Image.Size)
        entry.Dispose()
    End Sub

    ' DrugType's button beside the drug types sets G.UP to 5: Updater saves the typed type into the table of that list.
    <Fact>
    Public Sub UpdaterAddsTheEntryToTheCallersList()
        Dim name As String = "Type " & Guid.NewGuid().ToString("N").Substring(0, 8)
        FormsOpenTests.SignIn()
        Dim caller = VeldaBex.My.MyProject.Forms.DrugType
        caller.Show()
        caller.Button1.PerformClick()
        Dim up = VeldaBex.My.MyProject.Forms.Updater
        up.Ename.Text = name
        up.Button3.PerformClick()
        Assert.Single(caller.DS.DTypes.Select("Type = '" & name & "'"))
        Dim saved As New AdminPassControle.OPDDataSet
        Call New VeldaBex.OPDDataSetTableAdapters.DTypesTableAdapter().Fill(saved.DTypes)
        Assert.Single(saved.DTypes.Select("Type = '" & name & "'"))
        caller.Dispose()
    End Sub

    ' Edit in Userlist opens ZLogin on the chosen user.
    <Fact>
    Public Sub UserlistOpensZLoginOnTheChosenUser()
        FormsOpenTests.SignIn()
        Dim list = VeldaBex.My.MyProject.Forms.Userlist
        list.Show()
        list.ULIST.SelectedValue = 1
        Dim shown As String = Nothing
        WhenOpen(Of VeldaBex.ZLogin)(
            Sub(z)
                shown = z.UName.Text
                z.Close()
            End Sub)
        list.Button3.PerformClick()
        Assert.Equal(CStr(list.DataSet1.Users.Rows.Find(1)(1)), shown)
        list.Dispose()
    End Sub
End Class
