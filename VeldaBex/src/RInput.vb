''' <summary>
''' Prompts for an ID and opens a report for it, with the mode read from G.FD: 1 for OPD, 2 for
''' Admit, 3 for Discharge. Load picks the heading for the mode. The Button1 handler validates the
''' number, reloads the matching table, looks the ID up by primary key, stores it in G, and passes a
''' report name to sFunctions.setReportViewer before closing. Closing clears the inputs and resets
''' G.FD to 0.
''' </summary>
Public Class RInput
    Private G As New glob
    Private sFunctions As New ClsFunctions


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Ename.Text = String.Empty Then
            MsgBox("Please enter OPD Noumber")
            Exit Sub
        End If
        ' Only digits can be typed, but pasted text or a number above 2147483647 would make CInt
        ' throw, so the entry is rejected.
        Dim id As Integer
        If Not Integer.TryParse(Ename.Text, id) Then
            MsgBox("Please enter a valid OPD Noumber")
            Ename.Focus()
            Exit Sub
        End If

        ' Rows.Find searches by the table's primary key, so the table is refilled first to include
        ' records added since the last load.
        If G.FD = 1 Then
            G.od = CInt(Ename.Text)
            OPDDBTableAdapter.Fill(Me.OPDDataSet.OPDDB)
            Dim row As DataRow = Me.OPDDataSet.OPDDB.Rows.Find(G.od)
            If row Is Nothing Then
                MsgBox("OPD ID Doesn't Exit")
                Ename.Focus()
                Exit Sub
            End If
    
            Call sFunctions.setReportViewer("CrPH")
           
        End If

        If G.FD = 2 Then
            G.od = CInt(Ename.Text)
            AdmitTableAdapter.Fill(Me.OPDDataSet.Admit)
            Dim row As DataRow = Me.OPDDataSet.Admit.Rows.Find(G.od)
            If row Is Nothing Then
                MsgBox("Admit ID Doesn't Exit")
                Ename.Focus()
                Exit Sub
            End If

            Call sFunctions.setReportViewer("Admitcasepapaers")

        End If

        If G.FD = 3 Then
            G.UP = CInt(Ename.Text)
            DisviewTableAdapter.Fill(Me.OPDDataSet.Disview)
            Dim row As DataRow = Me.OPDDataSet.Disview.Rows.Find(G.UP)
            If row Is Nothing Then
                MsgBox("Discharge ID Doesn't Exit")
                Ename.Focus()
                Exit Sub
            End If
            ' Discharge mode keeps the discharge ID in G.UP and takes G.od from the row's second
            ' column; for example, discharge 5 whose second column holds 12 sets G.od to 12.
            G.od = CInt(row.Item(1))
            Call sFunctions.setReportViewer("DischargeReport")
        End If

        ' Reached on success or when G.FD is not 1 to 3. A failed lookup exits earlier and keeps
        ' the form open for another try.
        Me.Close()

    End Sub
    Private Sub Ename_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ename.KeyPress
        e.Handled = False
        ' Lets digits and control keys such as Backspace through and swallows every other key.
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub RInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Ename.Text = String.Empty
        heading.Text = String.Empty
        ' With FD at 0, neither the Load headings nor the Button1 branches match until the mode is
        ' set again.
        G.FD = 0


    End Sub

    Private Sub RInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If G.FD = 1 Then
            heading.Text = "Enter OPD ID.."
        End If
        If G.FD = 2 Then
            heading.Text = "Enter Admit ID.."
        End If
        If G.FD = 3 Then
            heading.Text = "Enter Discharge ID.."
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub
End Class
