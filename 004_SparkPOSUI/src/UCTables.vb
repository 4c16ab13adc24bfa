' At load, adds one fixed-size button for each entry from ListRespond.TablesList to a flow panel
' that fills the control. Every button shares one click handler that activates the POS screen.
Imports Spark.Core.BL
Imports DevExpress.XtraEditors

Public Class UCTables

    Dim btnList As List(Of Tables)
    Dim panel As New FlowLayoutPanel
    Private Sub UCTables_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnList = ListRespond.TablesList()
        Me.Controls.Add(panel)
        panel.Dock = DockStyle.Fill
        panel.BackColor = Color.White
        For Each tmp In btnList
            Dim b As New SimpleButton
            ' Tag carries the table id, and Name is "btn" plus the table text.
            b.Tag = tmp.Table_id
            b.Name = "btn" & tmp.Text
            b.Text = tmp.Text
            b.Appearance.BackColor = Color.White
            ' FontSizeDelta sets the size relative to the default font, not as an absolute size.
            b.Appearance.FontSizeDelta = tmp.FontSize
            b.Size = New Size(190, 117)
            b.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
            AddHandler b.Click, AddressOf updateFunc
            panel.Controls.Add(b)
        Next
    End Sub
    ''' <summary>
    ''' Ignores sender, so every table button opens the POS screen the same way.
    ''' </summary>
    Private Sub updateFunc(sender As Object, e As EventArgs)
        WinView.Controller.Activate(MainApp.btnPOS)
    End Sub
End Class
