' Shows one Crystal report, chosen by the shared sSelect string, which is read once when the form
' loads. Load fills the clinic information table, then hands off to one setup method per sSelect
' value. Some setup methods fill tables of this form's own dataset, using values read from G as
' fill parameters, and bind the whole dataset. Others bind the DefaultView of a dataset exposed as
' DS by another type. Closing the form detaches the report from the viewer, then closes and
' disposes it.
Imports System.Drawing.Imaging
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class ReportView
    ''' <summary>
    ''' G is created per form, and its od, UP and Rnd members are passed unchanged as parameters to
    ''' the table-adapter fills below.
    ''' </summary>
    Dim G As New glob
    ''' <summary>
    ''' Only setPH uses this; it holds the PHistoryDB row count.
    ''' </summary>
    Dim rind As Integer

    ''' <summary>
    ''' Must be set before the form loads, because Load reads it only once. Being Shared, it keeps
    ''' its last value for every later ReportView instance.
    ''' </summary>
    Public Shared sSelect As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Filled for every report. Only reports bound to the whole OPDDataSet receive it; those
        ' bound to a DataView are not given this table.
        ClinicInformtionTableAdapter.Fill(Me.OPDDataSet.ClinicInformtion)


        ' There is no Case Else, so an unmatched value leaves the viewer with no report source.
        Select Case sSelect
            Case "Patientreport"
                SetPatientreport()
            Case "Docreport"
                SetDrlistreport()
            Case "EMPreport"
                SetEMPlistreport()
            Case "Enquiryreport"
                SetEnqury()
            Case "APreports"
                SetAPreorts()
            Case "Abookreport"
                Abookreport()
            Case "Admitreport"
                Setadmit()
            Case "Disreport"
                SetDes()
            Case "Opdview"
                opdviereport(OPDO.DS.OPDDis.DefaultView)
            Case "OPDListview"
                opdviereport(OPDList.DS.OPDDis.DefaultView)
            Case "CrPH"
                setPH()
            Case "Crtreatidreport"
                setTreatID()
            Case "Admitcasepapaers"
                SetAcase()
            Case "Roundvst"
                SetRoundvisit()
            Case "DischargeReport"
                SetDischargerpt()
            Case "OPDBillReport"
                OPDBillRT()
            Case "ABillReport"
                ABillRT()
        End Select
    End Sub

    ''' <summary>
    ''' Both tables are filled with the same G.od value before binding, so the invoice sees both in
    ''' one dataset.
    ''' </summary>
    Private Sub ABillRT()
        OPDBillReportTableAdapter.Fill(Me.OPDDataSet.OPDBillReport, G.od)
        AdmitReportviewforprintTableAdapter.Fill(Me.OPDDataSet.AdmitReportviewforprint, G.od)

        Dim rptdoc As New AdmitBillinovice
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    Private Sub OPDBillRT()
        OPDBillReportTableAdapter.Fill(Me.OPDDataSet.OPDBillReport, G.od)

        Dim rptdoc As New OPDBillinovice
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    ''' <summary>
    ''' Two different parameters are used here: G.od for adviewreport and G.UP for Dischargereport.
    ''' </summary>
    Private Sub SetDischargerpt()
        AdviewreportTableAdapter.Fill(Me.OPDDataSet.adviewreport, G.od)
        DischargereportTableAdapter.Fill(Me.OPDDataSet.Dischargereport, G.UP)

        Dim rptdoc As New Discharge
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    ''' <summary>
    ''' Same pattern as SetDischargerpt, but the round-note table is keyed by G.Rnd rather than
    ''' G.od.
    ''' </summary>
    Private Sub SetRoundvisit()
        AdviewreportTableAdapter.Fill(Me.OPDDataSet.adviewreport, G.od)
        CRRoundnoteTableAdapter.Fill(Me.OPDDataSet.CRRoundnote, G.Rnd)

        Dim rptdoc As New Rnd
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    Private Sub SetAcase()
        AdviewreportTableAdapter.Fill(Me.OPDDataSet.adviewreport, G.od)
        AllRoundnoteTableAdapter.Fill(Me.OPDDataSet.AllRoundnote, G.od)

        Dim rptdoc As New ACasepapaer
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    Private Sub setTreatID()
        TretviewreportTableAdapter.Fill(Me.OPDDataSet.Tretviewreport, G.UP)

        Dim rptdoc As New RptPrescription
        rptdoc.SetDataSource(Me.OPDDataSet)
        ' Paper size is set only for this prescription report. Every other report keeps the paper
        ' size of its own document.
        rptdoc.PrintOptions.PaperSize = PaperSize.PaperStatement
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    Private Sub setPH()
        PdetailsreportviewTableAdapter.Fill(Me.OPDDataSet.Pdetailsreportview, G.od)
        PHistoryDBTableAdapter.Fill(Me.OPDDataSet.PHistoryDB, G.od)
        ' The Particular fill depends on PHistoryDB. Its key is the first column of the first
        ' history row; if that cell holds 7, Particular is filled for 7. With zero history rows
        ' the fill is skipped and Particular stays unfilled. A DBNull in that cell would make CInt
        ' throw.
        rind = Me.OPDDataSet.PHistoryDB.Rows.Count()

        If rind <> 0 Then
            Dim row As DataRow = Me.OPDDataSet.PHistoryDB.Rows(0)
            ParticularTableAdapter.Fill(Me.OPDDataSet.Particular, CInt(row.Item(0)))
        End If

        ' These fills do not depend on the history rows, so their order among themselves does not
        ' matter.
        GExamDBTableAdapter.Fill(Me.OPDDataSet.GExamDB, G.od)
        SEreportTableAdapter.Fill(Me.OPDDataSet.SEreport, G.od)
        LabtestreportTableAdapter.Fill(Me.OPDDataSet.Labtestreport, G.od)
        AllTretviewrptTableAdapter.Fill(Me.OPDDataSet.AllTretviewrpt, G.od)

        Dim rptdoc As New CrPH
        rptdoc.SetDataSource(Me.OPDDataSet)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    Private Sub opdviereport(ByVal dv As DataView)
        Dim rptdoc As New CRopd
        ' Binding to DefaultView prints only the rows passing that view's current filter, in its
        ' current sort. The asking form's dataset must already be filled.
        rptdoc.SetDataSource(dv)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub

    ''' <summary>
    ''' No data source is set here, unlike every other setup method.
    ''' </summary>
    Private Sub SetDes()
        Dim rptdoc As New CRDisc
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    ''' <summary>
    ''' This and the following list methods bind another type's DefaultView in the same way as
    ''' opdviereport, so the same filter, sort and prior-fill rules apply.
    ''' </summary>
    Private Sub Setadmit()
        Dim rptdoc As New CRAdmitlist
        rptdoc.SetDataSource(Admit.DS.Admitview.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub SetPatientreport()
        Dim rptdoc As New CRPlist
        rptdoc.SetDataSource(Patientslist.DS.PatientDB.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub SetDrlistreport()
        Dim rptdoc As New CRDrlist
        rptdoc.SetDataSource(Doctorlist.DS.DocDB.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub SetEMPlistreport()
        Dim rptdoc As New CREMPlist
        rptdoc.SetDataSource(Employeelist.DS.EmployeeDB.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub SetEnqury()
        Dim rptdoc As New CREnquiry
        rptdoc.SetDataSource(Enquirylist.DS.Enquiry.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub SetAPreorts()
        Dim rptdoc As New CRAppointments
        rptdoc.SetDataSource(Appointmentlist.DS.AppointmentView.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub
    Private Sub Abookreport()
        Dim rptdoc As New CRAbook
        rptdoc.SetDataSource(Abooklist.DS.Abook.DefaultView)
        CrystalReportViewer.ReportSource = rptdoc
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ReportView_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was set, for example after an unmatched sSelect.
        ' In that case nothing is closed.
        Dim rptdoc As ReportDocument = TryCast(CrystalReportViewer.ReportSource, ReportDocument)
        ' The source is cleared before disposal, so the viewer no longer holds the document being
        ' disposed.
        CrystalReportViewer.ReportSource = Nothing
        If rptdoc IsNot Nothing Then
            rptdoc.Close()
            rptdoc.Dispose()
        End If
    End Sub
End Class
