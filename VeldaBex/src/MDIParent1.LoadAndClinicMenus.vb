' Sets up the application's main window and opens its working forms. On load it fills the
' permission rows for the user Pr.UID and the whole login history, copies the settings row into
' St, and unhides extra menu items when Pr.UID is 1. Most menu and link handlers follow one
' pattern. They pick a permission row by position, copy its columns 3 to 5 into Pr.A, Pr.E and
' Pr.D, sometimes set G.FD to a code, and then host a form as a non-top-level child in the right
' panel of SplitContainer1. On close, the session row keyed by lid gets the current time and is
' saved before the process ends.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _DocHandeler.InitilizeDocuments()
        ' The Fill is filtered by Pr.UID, so UserPermissions holds only this user's rows. The
        ' handlers below index those rows by position from 0 to 9, so the row order returned by
        ' the query decides which permission set each menu uses. Fewer than ten rows makes
        ' Rows.Item(9) throw an IndexOutOfRangeException.
        Me.UserPermissionsTableAdapter.Fill(Me.DataSet1.UserPermissions, Pr.UID)
        ' The whole login history is loaded so that the close handler can find this session's row
        ' by lid and update it in memory before saving.
        LoginHistoryTableAdapter.Fill(Me.DataSet1.LoginHistory)
        Userdisplay()
        SeetingA()
        accsett()
        ' Only UID 1 gets these items made visible. For any other user they keep the visibility
        ' set in the designer, because nothing here hides them.
        If Pr.UID = 1 Then
            AdminToolStripMenuItem.Visible = True
            WardManagmentToolStripMenuItem.Visible = True
            BedSetupToolStripMenuItem.Visible = True
            ToolStripMenuItem14.Visible = True
            MultipleBusinessesToolStripMenuItem.Visible = True
            ToolStripMenuItem3.Visible = True
            TransactionToolStripMenuItem.Visible = True
            AccountsToolStripMenuItem.Visible = True
        End If
        UNL.Text = Pr.UN
        ' A form shown in the right panel goes in front of the panel's links; under Mono a form
        ' left at the back is stacked behind them (out of reach) once another panel form closes.
        AddHandler SplitContainer1.Panel2.ControlAdded, Sub(s, a) a.Control.BringToFront()

    End Sub
    Private Sub SeetingA()
        SettingATableAdapter.Fill(OPDDataSet.SettingA)
        ' Rows.Find needs a primary key on SettingA and returns Nothing when no row has key 1, so
        ' the reads below would then fail. Columns 1 to 4 are read by position; CStr or CInt
        ' throws on DBNull, and column 4 must convert to an integer.
        Dim row As DataRow = OPDDataSet.SettingA.Rows.Find(1)
        St.City = CStr(row(1))
        St.State = CStr(row(2))
        St.Zip = CStr(row(3))
        St.Country = CInt(row(4))

    End Sub


    ''' <summary>
    ''' This handler has no Handles clause, so its declaration attaches it to no event. It reads
    ''' permission row 9 like the OPDO handlers but sets no G.FD before showing PLforOPD.
    ''' </summary>
    Private Sub CreateNewOPDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Index 9 is the tenth permission row for this user. The same three columns, 3, 4 and 5,
        ' are copied as integers in every handler that follows.
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        PLforOPD.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(PLforOPD)
        PLforOPD.Show()

    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        ' G.FD is set before OPDO is shown, which is how the one OPDO form is reached from five
        ' entries with different codes: 101 from Redo and the panel links, 102 from Cut, 103 from
        ' Copy, 104 from Paste and 105 from Salesperson.
        G.FD = 102
        OPDO.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDO)
        OPDO.Show()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 104
        OPDO.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDO)
        OPDO.Show()
    End Sub

    Private Sub SalespersonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalespersonToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 105
        OPDO.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDO)
        OPDO.Show()
    End Sub

    ''' <summary>
    ''' One handler serves the Redo menu item and six panel labels, so all seven open OPDO with code
    ''' 101 and the permissions of row 9.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click, lblNewIPD.Click, lblPrescription.Click, lblGenExamination.Click, lblSysExamination.Click, lblLabTest.Click, lblPatHistory.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 101
        OPDO.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDO)
        OPDO.Show()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(9)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 103
        OPDO.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDO)
        OPDO.Show()
    End Sub

    ''' <summary>
    ''' The certificate entries share permission row 7 and the OPDOCer form, and G.FD tells them
    ''' apart. Medical certificate sets 201, leave letter 202, thank-you letter 203 and death letter
    ''' 204.
    ''' </summary>
    Private Sub MedicalCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalCertificateToolStripMenuItem.Click, lblMedicalCert.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(7)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 201
        OPDOCer.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDOCer)
        OPDOCer.Show()
    End Sub

    Private Sub LeaveLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveLetterToolStripMenuItem.Click, lblLeaveLetter.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(7)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 202
        OPDOCer.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDOCer)
        OPDOCer.Show()
    End Sub

    Private Sub DeathLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeathLetterToolStripMenuItem.Click, lblDeathCert.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(7)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 204
        OPDOCer.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDOCer)
        OPDOCer.Show()
    End Sub

    Private Sub ThankyouLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThankyouLetterToolStripMenuItem.Click, lblReferenceCert.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(7)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        G.FD = 203
        OPDOCer.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDOCer)
        OPDOCer.Show()
    End Sub

    Private Sub ExitTurnOffToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitTurnOffToolStripMenuItem.Click
        ' Closing raises FormClosed below, which records the logout time and then ends the
        ' application.
        Me.Close()
    End Sub

    Private Sub MultipleBusinessesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleBusinessesToolStripMenuItem.Click
        ' ShowDialog keeps this window blocked until ClinicInformation is closed.
        ClinicInformation.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler uses row 7 like the certificate handlers but opens Dcert instead. It does not
    ''' touch G.FD, which keeps whatever value an earlier handler set.
    ''' </summary>
    Private Sub DispatchedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DispatchedToolStripMenuItem.Click, lblDischargeCert.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(7)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Dcert.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Dcert)
        Dcert.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Permission rows map to forms by position: 0 Patientslist, 1 Abooklist, 2 Employeelist, 3
        ' Doctorlist, 4 Enquirylist, 5 Appointmentlist, 6 the examination, lab and drug setup
        ' forms, 7 the certificates and 9 OPDO.
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(0)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        ' Patientslist is closed before it is hosted again, as Doctorlist is below. The other
        ' panel forms here are added and shown without a prior Close.
        Patientslist.Close()
        Patientslist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Patientslist)
        Patientslist.Show()
    End Sub

    Private Sub AddNewSalesPersonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewSalesPersonToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(2)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Employeelist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Employeelist)
        Employeelist.Show()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(3)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Doctorlist.Close()
        Doctorlist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Doctorlist)
        Doctorlist.Show()
    End Sub

    Private Sub AppointmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppointmentToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(5)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Appointmentlist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Appointmentlist)
        Appointmentlist.Show()
    End Sub

    Private Sub EnquiryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnquiryToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(4)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Enquirylist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Enquirylist)
        Enquirylist.Show()
    End Sub

    Private Sub ExaminationHeadingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExaminationHeadingToolStripMenuItem.Click
        ' Row 6 governs all five setup forms that follow: examination headings, examination
        ' titles, lab tests, lab test titles, drugs and drug types.
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        HeadDisplay.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(HeadDisplay)

        HeadDisplay.Show()
    End Sub

    Private Sub ExaminationTitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExaminationTitleToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        TitleDisplay.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(TitleDisplay)
        TitleDisplay.Show()
    End Sub

    Private Sub LABTestsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LABTestsToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        labdisplay.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(labdisplay)
        labdisplay.Show()
    End Sub

    Private Sub LabTestsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabTestsToolStripMenuItem1.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        LABTitleDisplay.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(LABTitleDisplay)
        LABTitleDisplay.Show()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Drugs.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Drugs)
        Drugs.Show()
    End Sub

    Private Sub DrugTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugTypeToolStripMenuItem.Click
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(6)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        DrugTitleDisplay.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(DrugTitleDisplay)
        DrugTitleDisplay.Show()
    End Sub

    Private Sub CalciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalciToolStripMenuItem.Click, lblCalculator.Click
        ' Starts an external program by name through the shell, so it must be found on the search
        ' path. Process.Start throws a Win32Exception if the program cannot be started.
        Process.Start("calc")
    End Sub

    Private Sub RegisterSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterSoftwareToolStripMenuItem.Click
        Process.Start("msinfo32")
    End Sub

    Private Sub RunAutomaticStatementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunAutomaticStatementsToolStripMenuItem.Click
        Process.Start("notepad")
    End Sub

    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadToolStripMenuItem.Click
        ' This opens the stopwatch form modally. The notepad program is started by the handler
        ' above it, not by this one.
        stopwatch.ShowDialog()
    End Sub

    Private Sub MDIParent1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Find returns Nothing when no row has key lid, and the next line would then fail. Column
        ' 3 of the session row receives the current local time.
        Dim row As DataRow = DataSet1.LoginHistory.Rows.Find(lid)
        row(3) = Now
        ' The save happens before End because End stops the process at once, without running later
        ' event handlers. Anything not yet written by this point would be lost.
        LoginHistoryTableAdapter.Update(DataSet1.LoginHistory)

        End
    End Sub

    Private Sub MDIParent1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub
 
    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("http://vendor.example/")
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Row 1 supplies the permissions for Abooklist. This is the only handler that uses row 1.
        Dim row As DataRow = DataSet1.UserPermissions.Rows.Item(1)
        Pr.A = CInt(row(3))
        Pr.E = CInt(row(4))
        Pr.D = CInt(row(5))
        Abooklist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Abooklist)
        Abooklist.Show()
    End Sub

End Class
