<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FDischarge
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DS = New AdminPassControle.OPDDataSet
        Me.DischargeTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DischargeTableAdapter
        Me.AdmitTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AdmitTableAdapter
        Me.BedTableAdapter = New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LAdmitID = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DID = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DisDate = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtime = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Dignosis = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TreatduringAdd = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Fundascopy = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ESF = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Bacteriology = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Rediology = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ECG = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Treatmentdischarge = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Specialinvestigation = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.LetterRefDoc = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.BP = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Weight = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Bloodgroup = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.HB = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.PCV = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ESR = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.WBC = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Diff = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.P = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.L = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.M = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.E = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Urine = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Stool = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Sputam = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Urea = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Creatinnie = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.SugarF = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.SugarPP = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Cholest = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Lipid = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.ProtainT = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ProtainA = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.ProtainG = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Age = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DischargeTableAdapter
        '
        Me.DischargeTableAdapter.ClearBeforeFill = True
        '
        'AdmitTableAdapter
        '
        Me.AdmitTableAdapter.ClearBeforeFill = True
        '
        'BedTableAdapter
        '
        Me.BedTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Dignosis)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TreatduringAdd)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Fundascopy)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.ESF)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Bacteriology)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Rediology)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.ECG)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Treatmentdischarge)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Specialinvestigation)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.LetterRefDoc)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.BP)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Weight)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Bloodgroup)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.HB)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.PCV)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.ESR)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.WBC)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Diff)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.P)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.L)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.M)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.E)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Urine)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Stool)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Sputam)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Urea)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Creatinnie)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.SugarF)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.SugarPP)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Cholest)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Lipid)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.ProtainT)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.ProtainA)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.ProtainG)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Age)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(720, 537)
        Me.Panel1.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.LAdmitID)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.DID)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.DisDate)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.dtime)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(720, 70)
        Me.Panel3.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label27.Location = New System.Drawing.Point(3, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 1241
        Me.Label27.Text = "Discharge"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(200, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1250
        Me.Label1.Text = "Admit ID"
        '
        'LAdmitID
        '
        Me.LAdmitID.AutoSize = True
        Me.LAdmitID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAdmitID.ForeColor = System.Drawing.Color.OrangeRed
        Me.LAdmitID.Location = New System.Drawing.Point(260, 9)
        Me.LAdmitID.Name = "LAdmitID"
        Me.LAdmitID.TabIndex = 1251
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(400, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1252
        Me.Label2.Text = "Discharge ID"
        '
        'DID
        '
        Me.DID.AutoSize = True
        Me.DID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DID.ForeColor = System.Drawing.Color.OrangeRed
        Me.DID.Location = New System.Drawing.Point(480, 9)
        Me.DID.Name = "DID"
        Me.DID.TabIndex = 1253
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1254
        Me.Label3.Text = "Discharge Date"
        '
        'DisDate
        '
        Me.DisDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisDate.Location = New System.Drawing.Point(110, 39)
        Me.DisDate.Name = "DisDate"
        Me.DisDate.Size = New System.Drawing.Size(220, 21)
        Me.DisDate.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(350, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1255
        Me.Label4.Text = "Time"
        '
        'dtime
        '
        Me.dtime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtime.Location = New System.Drawing.Point(390, 39)
        Me.dtime.Name = "dtime"
        Me.dtime.ShowUpDown = True
        Me.dtime.Size = New System.Drawing.Size(105, 21)
        Me.dtime.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 1300
        Me.Label10.Text = "Diagnosis"
        '
        'Dignosis
        '
        Me.Dignosis.Location = New System.Drawing.Point(10, 25)
        Me.Dignosis.Multiline = True
        Me.Dignosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dignosis.Name = "Dignosis"
        Me.Dignosis.Size = New System.Drawing.Size(330, 45)
        Me.Dignosis.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(360, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 1301
        Me.Label11.Text = "Treatment during Admission"
        '
        'TreatduringAdd
        '
        Me.TreatduringAdd.Location = New System.Drawing.Point(360, 25)
        Me.TreatduringAdd.Multiline = True
        Me.TreatduringAdd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TreatduringAdd.Name = "TreatduringAdd"
        Me.TreatduringAdd.Size = New System.Drawing.Size(330, 45)
        Me.TreatduringAdd.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 1302
        Me.Label12.Text = "Fundoscopy"
        '
        'Fundascopy
        '
        Me.Fundascopy.Location = New System.Drawing.Point(10, 95)
        Me.Fundascopy.Multiline = True
        Me.Fundascopy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Fundascopy.Name = "Fundascopy"
        Me.Fundascopy.Size = New System.Drawing.Size(330, 45)
        Me.Fundascopy.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(360, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 1303
        Me.Label13.Text = "ESF"
        '
        'ESF
        '
        Me.ESF.Location = New System.Drawing.Point(360, 95)
        Me.ESF.Multiline = True
        Me.ESF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ESF.Name = "ESF"
        Me.ESF.Size = New System.Drawing.Size(330, 45)
        Me.ESF.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 1304
        Me.Label14.Text = "Bacteriology"
        '
        'Bacteriology
        '
        Me.Bacteriology.Location = New System.Drawing.Point(10, 165)
        Me.Bacteriology.Multiline = True
        Me.Bacteriology.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Bacteriology.Name = "Bacteriology"
        Me.Bacteriology.Size = New System.Drawing.Size(330, 45)
        Me.Bacteriology.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(360, 148)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 1305
        Me.Label15.Text = "Radiology"
        '
        'Rediology
        '
        Me.Rediology.Location = New System.Drawing.Point(360, 165)
        Me.Rediology.Multiline = True
        Me.Rediology.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Rediology.Name = "Rediology"
        Me.Rediology.Size = New System.Drawing.Size(330, 45)
        Me.Rediology.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 1306
        Me.Label16.Text = "ECG"
        '
        'ECG
        '
        Me.ECG.Location = New System.Drawing.Point(10, 235)
        Me.ECG.Multiline = True
        Me.ECG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ECG.Name = "ECG"
        Me.ECG.Size = New System.Drawing.Size(330, 45)
        Me.ECG.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(360, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 1307
        Me.Label17.Text = "Treatment on Discharge"
        '
        'Treatmentdischarge
        '
        Me.Treatmentdischarge.Location = New System.Drawing.Point(360, 235)
        Me.Treatmentdischarge.Multiline = True
        Me.Treatmentdischarge.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Treatmentdischarge.Name = "Treatmentdischarge"
        Me.Treatmentdischarge.Size = New System.Drawing.Size(330, 45)
        Me.Treatmentdischarge.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 288)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 1308
        Me.Label18.Text = "Special Investigation"
        '
        'Specialinvestigation
        '
        Me.Specialinvestigation.Location = New System.Drawing.Point(10, 305)
        Me.Specialinvestigation.Multiline = True
        Me.Specialinvestigation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Specialinvestigation.Name = "Specialinvestigation"
        Me.Specialinvestigation.Size = New System.Drawing.Size(330, 45)
        Me.Specialinvestigation.TabIndex = 10
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(360, 288)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 1309
        Me.Label19.Text = "Letter to Ref. Doctor"
        '
        'LetterRefDoc
        '
        Me.LetterRefDoc.Location = New System.Drawing.Point(360, 305)
        Me.LetterRefDoc.Multiline = True
        Me.LetterRefDoc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LetterRefDoc.Name = "LetterRefDoc"
        Me.LetterRefDoc.Size = New System.Drawing.Size(330, 45)
        Me.LetterRefDoc.TabIndex = 11
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 361)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 1320
        Me.Label30.Text = "BP"
        '
        'BP
        '
        Me.BP.Location = New System.Drawing.Point(95, 358)
        Me.BP.Name = "BP"
        Me.BP.Size = New System.Drawing.Size(130, 21)
        Me.BP.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(243, 361)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 1321
        Me.Label31.Text = "Weight"
        '
        'Weight
        '
        Me.Weight.Location = New System.Drawing.Point(328, 358)
        Me.Weight.Name = "Weight"
        Me.Weight.Size = New System.Drawing.Size(130, 21)
        Me.Weight.TabIndex = 13
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(476, 361)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 1322
        Me.Label32.Text = "Blood Group"
        '
        'Bloodgroup
        '
        Me.Bloodgroup.Location = New System.Drawing.Point(561, 358)
        Me.Bloodgroup.Name = "Bloodgroup"
        Me.Bloodgroup.Size = New System.Drawing.Size(130, 21)
        Me.Bloodgroup.TabIndex = 14
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 387)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 1323
        Me.Label33.Text = "HB"
        '
        'HB
        '
        Me.HB.Location = New System.Drawing.Point(95, 384)
        Me.HB.Name = "HB"
        Me.HB.Size = New System.Drawing.Size(130, 21)
        Me.HB.TabIndex = 15
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(243, 387)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 1324
        Me.Label34.Text = "PCV"
        '
        'PCV
        '
        Me.PCV.Location = New System.Drawing.Point(328, 384)
        Me.PCV.Name = "PCV"
        Me.PCV.Size = New System.Drawing.Size(130, 21)
        Me.PCV.TabIndex = 16
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(476, 387)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 1325
        Me.Label35.Text = "ESR"
        '
        'ESR
        '
        Me.ESR.Location = New System.Drawing.Point(561, 384)
        Me.ESR.Name = "ESR"
        Me.ESR.Size = New System.Drawing.Size(130, 21)
        Me.ESR.TabIndex = 17
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 413)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 1326
        Me.Label36.Text = "WBC"
        '
        'WBC
        '
        Me.WBC.Location = New System.Drawing.Point(95, 410)
        Me.WBC.Name = "WBC"
        Me.WBC.Size = New System.Drawing.Size(130, 21)
        Me.WBC.TabIndex = 18
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(243, 413)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 1327
        Me.Label37.Text = "Diff. Count"
        '
        'Diff
        '
        Me.Diff.Location = New System.Drawing.Point(328, 410)
        Me.Diff.Name = "Diff"
        Me.Diff.Size = New System.Drawing.Size(130, 21)
        Me.Diff.TabIndex = 19
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(476, 413)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 1328
        Me.Label38.Text = "P"
        '
        'P
        '
        Me.P.Location = New System.Drawing.Point(561, 410)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(130, 21)
        Me.P.TabIndex = 20
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 439)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 1329
        Me.Label39.Text = "L"
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(95, 436)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(130, 21)
        Me.L.TabIndex = 21
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(243, 439)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 1330
        Me.Label40.Text = "M"
        '
        'M
        '
        Me.M.Location = New System.Drawing.Point(328, 436)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(130, 21)
        Me.M.TabIndex = 22
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(476, 439)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 1331
        Me.Label41.Text = "E"
        '
        'E
        '
        Me.E.Location = New System.Drawing.Point(561, 436)
        Me.E.Name = "E"
        Me.E.Size = New System.Drawing.Size(130, 21)
        Me.E.TabIndex = 23
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 465)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 1332
        Me.Label42.Text = "Urine"
        '
        'Urine
        '
        Me.Urine.Location = New System.Drawing.Point(95, 462)
        Me.Urine.Name = "Urine"
        Me.Urine.Size = New System.Drawing.Size(130, 21)
        Me.Urine.TabIndex = 24
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(243, 465)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 1333
        Me.Label43.Text = "Stool"
        '
        'Stool
        '
        Me.Stool.Location = New System.Drawing.Point(328, 462)
        Me.Stool.Name = "Stool"
        Me.Stool.Size = New System.Drawing.Size(130, 21)
        Me.Stool.TabIndex = 25
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(476, 465)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 1334
        Me.Label44.Text = "Sputum"
        '
        'Sputam
        '
        Me.Sputam.Location = New System.Drawing.Point(561, 462)
        Me.Sputam.Name = "Sputam"
        Me.Sputam.Size = New System.Drawing.Size(130, 21)
        Me.Sputam.TabIndex = 26
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 491)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 1335
        Me.Label45.Text = "Urea"
        '
        'Urea
        '
        Me.Urea.Location = New System.Drawing.Point(95, 488)
        Me.Urea.Name = "Urea"
        Me.Urea.Size = New System.Drawing.Size(130, 21)
        Me.Urea.TabIndex = 27
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(243, 491)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 1336
        Me.Label46.Text = "Creatinine"
        '
        'Creatinnie
        '
        Me.Creatinnie.Location = New System.Drawing.Point(328, 488)
        Me.Creatinnie.Name = "Creatinnie"
        Me.Creatinnie.Size = New System.Drawing.Size(130, 21)
        Me.Creatinnie.TabIndex = 28
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(476, 491)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 1337
        Me.Label47.Text = "Sugar (F)"
        '
        'SugarF
        '
        Me.SugarF.Location = New System.Drawing.Point(561, 488)
        Me.SugarF.Name = "SugarF"
        Me.SugarF.Size = New System.Drawing.Size(130, 21)
        Me.SugarF.TabIndex = 29
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 517)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 1338
        Me.Label48.Text = "Sugar (PP)"
        '
        'SugarPP
        '
        Me.SugarPP.Location = New System.Drawing.Point(95, 514)
        Me.SugarPP.Name = "SugarPP"
        Me.SugarPP.Size = New System.Drawing.Size(130, 21)
        Me.SugarPP.TabIndex = 30
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(243, 517)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 1339
        Me.Label49.Text = "Cholesterol"
        '
        'Cholest
        '
        Me.Cholest.Location = New System.Drawing.Point(328, 514)
        Me.Cholest.Name = "Cholest"
        Me.Cholest.Size = New System.Drawing.Size(130, 21)
        Me.Cholest.TabIndex = 31
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(476, 517)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 1340
        Me.Label50.Text = "Lipid"
        '
        'Lipid
        '
        Me.Lipid.Location = New System.Drawing.Point(561, 514)
        Me.Lipid.Name = "Lipid"
        Me.Lipid.Size = New System.Drawing.Size(130, 21)
        Me.Lipid.TabIndex = 32
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 543)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 1341
        Me.Label51.Text = "Protein T"
        '
        'ProtainT
        '
        Me.ProtainT.Location = New System.Drawing.Point(95, 540)
        Me.ProtainT.Name = "ProtainT"
        Me.ProtainT.Size = New System.Drawing.Size(130, 21)
        Me.ProtainT.TabIndex = 33
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(243, 543)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 1342
        Me.Label52.Text = "Protein A"
        '
        'ProtainA
        '
        Me.ProtainA.Location = New System.Drawing.Point(328, 540)
        Me.ProtainA.Name = "ProtainA"
        Me.ProtainA.Size = New System.Drawing.Size(130, 21)
        Me.ProtainA.TabIndex = 34
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(476, 543)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 1343
        Me.Label53.Text = "Protein G"
        '
        'ProtainG
        '
        Me.ProtainG.Location = New System.Drawing.Point(561, 540)
        Me.ProtainG.Name = "ProtainG"
        Me.ProtainG.Size = New System.Drawing.Size(130, 21)
        Me.ProtainG.TabIndex = 35
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 569)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 1344
        Me.Label54.Text = "Age"
        '
        'Age
        '
        Me.Age.Location = New System.Drawing.Point(95, 566)
        Me.Age.Name = "Age"
        Me.Age.Size = New System.Drawing.Size(130, 21)
        Me.Age.TabIndex = 36
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 607)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(720, 33)
        Me.Panel2.TabIndex = 1240
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(540, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(630, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FDischarge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(720, 640)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Discharge"
        Me.Name = "FDischarge"
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents DischargeTableAdapter As VeldaBex.OPDDataSetTableAdapters.DischargeTableAdapter
    Friend WithEvents AdmitTableAdapter As VeldaBex.OPDDataSetTableAdapters.AdmitTableAdapter
    Friend WithEvents BedTableAdapter As VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LAdmitID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DisDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Dignosis As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TreatduringAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Fundascopy As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ESF As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Bacteriology As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Rediology As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ECG As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Treatmentdischarge As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Specialinvestigation As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LetterRefDoc As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BP As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Weight As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Bloodgroup As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents HB As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PCV As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ESR As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents WBC As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Diff As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents P As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents L As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents M As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents E As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Urine As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Stool As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Sputam As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Urea As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Creatinnie As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents SugarF As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents SugarPP As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Cholest As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Lipid As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ProtainT As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ProtainA As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ProtainG As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Age As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
