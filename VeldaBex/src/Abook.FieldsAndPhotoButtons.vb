' Resets the address-book entry form's fields and tidies or restricts input as it is typed. It
' also opens the picture dialogs and moves the user to the second tab. The picture buttons set
' G.IMG to 1 before opening their dialog. clrf empties text fields, but home and work location
' fields are refilled from St.
Partial Public Class Abook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Home and work city, state, zip and country are both refilled from St, not blanked. The birth
    ''' date becomes the current moment, and Gender and Title go back to their first item.
    ''' </summary>
    Private Sub clrf()
        AName.Text = String.Empty
        BOD.Value = Now
        Gender.SelectedIndex = 0
        Title.SelectedIndex = 0
        Address.Text = String.Empty
        City.Text = St.City
        State.Text = St.State
        Zip.Text = St.Zip
        Country.SelectedIndex = St.Country

        phonep.Text = String.Empty
        phonealt.Text = String.Empty
        web.Text = String.Empty
        Email.Text = String.Empty


        Department.Text = String.Empty
        Job.Text = String.Empty
        Company.Text = String.Empty
        Waddress.Text = String.Empty
        Wcity.Text = St.City
        Wstate.Text = St.State
        Wzip.Text = St.Zip
        Wcountry.SelectedIndex = St.Country

        Wphonep.Text = String.Empty
        Wphonea.Text = String.Empty
        Wweb.Text = String.Empty
        Wemail.Text = String.Empty
        Note.Text = String.Empty
        PictureBox1.Image = Nothing
    End Sub

    Private Sub aname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AName.LostFocus
        ' Runs when the box loses focus, so "jane doe" becomes "Jane Doe".
        AName.Text = StrConv(AName.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Zip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zip.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace get through. Setting Handled drops any
        ' other key.
        If (Not Char.IsNumber(e.KeyChar)) And (Not Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same digit-only rule to the work zip box.
    ''' </summary>
    Private Sub Wzip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Wzip.KeyPress
        e.Handled = False
        If (Not Char.IsNumber(e.KeyChar)) And (Not Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' G.IMG is set before ShowDialog, so the value is already in place while the modal dialog
        ' runs.
        G.IMG = 1
        webcam.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        G.IMG = 1
        Browseimage.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Index 1 is the second tab; focus then lands in Department there.
        TabControl1.SelectedIndex = 1
        Department.Focus()
    End Sub

End Class
