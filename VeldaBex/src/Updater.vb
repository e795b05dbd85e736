''' <summary>
''' Adds the name typed in Ename to the lookup list beside the button that opened it. The caller
''' sets G.UP: 1 EMP's departments, 2 EMP's job titles, 3 RoundNotes' templates, 4 DrugEntry's
''' drug categories, 5 DrugType's drug types, 6 ptreat's diagnoses, 7 LabTests' labs. The row goes
''' into the caller's own table, so its list shows it, and is saved through the caller's adapter.
''' </summary>
Public Class Updater
    Dim G As New glob

    Private Sub Updater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        heading.Text = Choose(G.UP, "Department", "Job Title", "Template Name", "Drug Category", "Drug Type", "Diagnosis", "Lab Name")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Ename.Text = String.Empty Then
            MsgBox("Please Write Name !!!")
            Ename.Focus()
            Exit Sub
        End If
        Try
            Select Case G.UP
                Case 1
                    AddRow(EMP.OpdDataSet1.Department, "Department", Ename.Text)
                    EMP.DepartmentTableAdapter.Update(EMP.OpdDataSet1.Department)
                Case 2
                    AddRow(EMP.OpdDataSet1.Jobtitle, "Jobtitle", Ename.Text)
                    EMP.JobtitleTableAdapter.Update(EMP.OpdDataSet1.Jobtitle)
                Case 3
                    ' The template keeps the six notes that RoundNotes holds now.
                    AddRow(RoundNotes.DS.Template, "TemplateName", Ename.Text, "sym", RoundNotes.tsym.Text, _
                        "Examination", RoundNotes.texm.Text, "Gnadv", RoundNotes.tgna.Text, "Assessment", RoundNotes.tasses.Text, _
                        "Planning", RoundNotes.tplan.Text, "Dnote", RoundNotes.Dnote.Text)
                    RoundNotes.TemplateTableAdapter.Update(RoundNotes.DS.Template)
                Case 4
                    AddRow(DrugEntry.OPDDataSet.FDrugCategary, "Categary", Ename.Text)
                    DrugEntry.FDrugCategaryTableAdapter.Update(DrugEntry.OPDDataSet.FDrugCategary)
                Case 5
                    AddRow(DrugType.DS.DTypes, "Type", Ename.Text)
                    DrugType.DTypesTableAdapter.Update(DrugType.DS.DTypes)
                Case 6
                    AddRow(ptreat.DS.DignosisMaster, "Disnosis", Ename.Text)
                    ptreat.DignosisMasterTableAdapter.Update(ptreat.DS.DignosisMaster)
                Case 7
                    ' The lab's address and phone come from the fields LabTests has checked.
                    AddRow(LabTests.DS.LabTemplate, "LabName", Ename.Text, "Address", LabTests.LAddress.Text, _
                        "City", LabTests.Lcity.Text, "Pin", LabTests.Lpin.Text, "Phone", LabTests.Lphone.Text)
                    LabTests.LabTemplateTableAdapter.Update(LabTests.DS.LabTemplate)
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Ename.Text = String.Empty
        Me.Close()
    End Sub

    ''' <summary>Adds a row to table; values holds column names, each followed by its value.</summary>
    Private Sub AddRow(ByVal table As DataTable, ByVal ParamArray values() As Object)
        Dim r As DataRow = table.NewRow
        For i As Integer = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(r)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
