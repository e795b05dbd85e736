''' <summary>
''' Registers a business against a serial key held in a remote database, or counts launches for a
''' machine that has not registered, before the form hides itself and shows Zlog. Both buttons turn
''' the motherboard serial read through WMI into a digit string and use it to look up rows. Button1
''' writes the form fields onto the row found by the entered key and mirrors the digit string into
''' the Key table. Button2 keeps a use counter per machine and refuses entry once it reaches 20.
''' Load must fill the Key table first, because Button1 later looks up a row in it.
''' </summary>
Public Class BusinessInfo

    ''' <summary>
    ''' Closing this form ends the whole application through End, not just the window.
    ''' </summary>
    Private Sub BusinessInfo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
    ''' <summary>
    ''' Both button handlers share these fields: sn is the raw board serial, sr the digit string
    ''' made from it, and tk the key used for lookup.
    ''' </summary>
    Dim sn, sr, tk As String
    Dim i, f As Integer
    Private Sub BusinessInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KeyTableAdapter.Fill(Me.DataSet1.Key)
        Try
            ' Any failure here is reported as a connection problem, and the application then ends.
            Me.CountrysTableAdapter.Fill(Me.CMISxsd.Countrys)
        Catch ex As Exception
            MsgBox("Check Internet Connection !")
            End
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub
    ''' <summary>
    ''' Joins the serial of every Win32_BaseBoard instance with ", " and then drops the leading
    ''' separator. For example, one board with serial "AB" gives ", AB", which becomes "AB". With no
    ''' instances the result is an empty string.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object
        Dim returnValue As String

        objWMIService = GetObject("WinMgmts:")
        returnValue = ""
        objItems = objWMIService.InstancesOf("Win32_BaseBoard")
        For Each objItem In objItems
            returnValue = returnValue & (", " & objItem.SerialNumber)
        Next
        If returnValue.Length > 0 Then returnValue = returnValue.Substring(2)
        Return returnValue
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim r, r1 As DataRow
        If PharmName.Text = String.Empty Then
            MsgBox("Pharm Name is Empty !!")
            PharmName.Focus()
            Exit Sub
        End If

        If Bowner.Text = String.Empty Then
            MsgBox("Bussiness owner Name is Empty !!")
            Bowner.Focus()
            Exit Sub
        End If
        tk = "HE" & Ticket.Text
        sn = SystemSerialNumber()
        i = sn.Length
        sr = String.Empty

        ' Replaces each character with its Asc code in decimal and then appends "1", so "AB"
        ' becomes "6566" and then "65661".
        For f = 0 To i - 1
            sr = sr & Asc(sn(f)).ToString
        Next
        sr += "1"

        Me.GARLELIA_UserRegTableAdapter.Fill(Me.CMISxsd.GARLELIA_UserReg, tk)
        If Me.CMISxsd.GARLELIA_UserReg.Rows.Count = 0 Then
            MsgBox("Invalid Serial Key")
            Exit Sub
        Else
            r = Me.CMISxsd.GARLELIA_UserReg.Rows(0)
            ' A null in column 19 means no machine has claimed this key yet. Column 20 equal to 0
            ' rejects the key in both the null and the matching branches.
            If IsDBNull(r(19)) Then
                If r(20) = 0 Then
                    MsgBox("Invalid Serial Key")
                Else

                    r(1) = PharmName.Text
                    r(2) = Address.Text
                    r(3) = City.Text
                    r(4) = Pin.Text
                    r(5) = State.Text
                    r(6) = Country.SelectedValue
                    r(7) = PhoneP.Text
                    r(8) = PhoneA.Text
                    r(9) = Fax.Text
                    r(10) = RNumber.Text
                    r(11) = PAN.Text
                    r(12) = Email.Text
                    r(13) = Web.Text
                    r(14) = Bowner.Text
                    r(15) = Director.Text
                    r(16) = RegOff.Text
                    r(18) = sr
                    r(19) = sn
                    Me.GARLELIA_UserRegTableAdapter.Update(Me.CMISxsd.GARLELIA_UserReg)
                    MsgBox("Register successfully")
                    ' Expects a Key row with primary key 1. Find returns Nothing otherwise, and
                    ' the next assignment would then throw.
                    r1 = Me.DataSet1.Key.Rows.Find(1)
                    r1(1) = sr
                    KeyTableAdapter.Update(Me.DataSet1.Key)
                    Me.Hide()
                    Zlog.Show()
                End If
            ElseIf r(19) = sn.ToString Then
                If r(20) = 0 Then
                    MsgBox("Invalid Serial Key")
                Else

                    MsgBox("Edit")
                    r(1) = PharmName.Text
                    r(2) = Address.Text
                    r(3) = City.Text
                    r(4) = Pin.Text
                    r(5) = State.Text
                    r(6) = Country.SelectedValue
                    r(7) = PhoneP.Text
                    r(8) = PhoneA.Text
                    r(9) = Fax.Text
                    r(10) = RNumber.Text
                    r(11) = PAN.Text
                    r(12) = Email.Text
                    r(13) = Web.Text
                    r(14) = Bowner.Text
                    r(15) = Director.Text
                    r(16) = RegOff.Text
                    r(18) = sr
                    r(19) = sn
                    Me.GARLELIA_UserRegTableAdapter.Update(Me.CMISxsd.GARLELIA_UserReg)
                    MsgBox("Register successfully")
                    r1 = Me.DataSet1.Key.Rows.Find(1)
                    r1(1) = sr
                    KeyTableAdapter.Update(Me.DataSet1.Key)
                    Me.Hide()
                    Zlog.Show()
                End If
            Else
                MsgBox("User Already Exist")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only digits and control keys such as backspace reach the Pin box. Every other key press is
    ''' marked handled and dropped.
    ''' </summary>
    Private Sub Pin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pin.KeyPress
        e.Handled = False
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sn = SystemSerialNumber()
        i = sn.Length
        sr = String.Empty
        For f = 0 To i - 1
            sr = sr & Asc(sn(f)).ToString
        Next
        sr += "1"

        Dim r2, r3 As DataRow

        ' A machine with no row gets one with count 1. Later clicks add 1 while the count is below
        ' 20, so the 20th click stores 20 and the 21st is refused.
        GARLELIA_TrialTableAdapter.Fill(Me.CMISxsd.GARLELIA_Trial, sr)
        If Me.CMISxsd.GARLELIA_Trial.Rows.Count = 0 Then

            r2 = Me.CMISxsd.GARLELIA_Trial.NewRow
            r2(1) = sr
            r2(2) = 1
            Me.CMISxsd.GARLELIA_Trial.Rows.Add(r2)
            Me.GARLELIA_TrialTableAdapter.Update(Me.CMISxsd.GARLELIA_Trial)


        Else
            r3 = Me.CMISxsd.GARLELIA_Trial.Rows(0)
            If r3(2) >= 20 Then
                MsgBox("Software Expired !!!")
                Exit Sub
            End If
            r3(2) = r3(2) + 1
            Me.GARLELIA_TrialTableAdapter.Update(Me.CMISxsd.GARLELIA_Trial)
        End If

        Me.Hide()
        Zlog.Show()
    End Sub
End Class
