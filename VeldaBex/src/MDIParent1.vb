' Declares the designer-managed parts of an MDI parent form. This includes a menu strip with file
' and edit items, a split container holding a tree view, picture boxes, link labels and labels,
' and a bottom panel. It also holds typed-dataset table adapters and binding sources, and the form
' creates its own helper objects. The constructor builds the controls, and Dispose releases the
' component container before handing off to the base form.
Imports System.Data.SqlClient
Imports C = VeldaBex.CommonClass

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field can be named in a Handles clause, and assigning a different object to
    ''' it moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Binding sources sit between the typed datasets declared below and any bound controls, so a
    ''' control follows the source's current row rather than the table directly.
    ''' </summary>
    Friend WithEvents UserPermissionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As VeldaBex.DataSet1
    ''' <summary>
    ''' Table adapters from three different typed-dataset namespaces are held side by side, so each
    ''' dataset field must be paired with an adapter generated for that same dataset type when
    ''' filling.
    ''' </summary>
    Friend WithEvents UserPermissionsTableAdapter As VeldaBex.DataSet1TableAdapters.UserPermissionsTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents LoginHistoryTableAdapter As VeldaBex.DataSet1TableAdapters.LoginHistoryTableAdapter
    Friend WithEvents SettingATableAdapter As VeldaBex.OPDDataSetTableAdapters.SettingATableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OPDDataSet As AdminPassControle.OPDDataSet
    Friend WithEvents ClinicInformtionTableAdapter1 As VeldaBex.VeldaBexDataSetTableAdapters.ClinicInformtionTableAdapter
    Friend WithEvents VeldaBexDataSet As VeldaBex.VeldaBexDataSet
    ''' <summary>
    ''' The split container divides the client area, with the tree view and the link labels declared
    ''' below placed in its panels by the designer layout.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Mpic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ldate As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The menu strip carries the File and Edit menus, and ToolStripSeparator fields such as
    ''' ToolStripMenuItem2 only draw dividers between groups and raise no click actions.
    ''' </summary>
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewSalesPersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExaminationHeadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExaminationTitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LABTestsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabTestsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WardManagmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MultipleBusinessesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoggOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitTurnOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The link labels are separate entry points beside the menu, and each one needs its own
    ''' LinkClicked handler to do anything.
    ''' </summary>
    Friend WithEvents lblDeathCert As System.Windows.Forms.LinkLabel
    Friend WithEvents lblReferenceCert As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLeaveLetter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMedicalCert As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDischargeReport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCalculator As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' The bottom panel groups the status-style labels that follow it, so moving or hiding the
    ''' panel affects all of them together.
    ''' </summary>
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Lat As System.Windows.Forms.Label
    Friend WithEvents UNL As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ReceptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Instance field initializers like these run after the base Form constructor and before the
    ''' rest of New, so these objects already exist when InitializeComponent is called and when any
    ''' event handler fires.
    ''' </summary>
    Dim G As New glob
    Dim GAtr As New GlobAttributes
    Dim _DocHandeler As New DocHandler
#Region "local Variable"
    Dim Pr As New Permission
    Dim St As New SetingA
    Dim nt As Integer = 0, lid As Integer


#End Region

    ''' <summary>
    ''' InitializeComponent must be the first call, because every WithEvents control field is
    ''' Nothing until it creates them, and any code placed before it would touch unbuilt controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on the explicit Dispose path, where disposing
        ' is True. The Nothing check covers a form whose designer created no container-owned
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when disposing is False, so the form's child controls
        ' and window handle are still released.
        MyBase.Dispose(disposing)
    End Sub
End Class
