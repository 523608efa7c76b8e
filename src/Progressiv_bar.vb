' Shows the progress while the report of the calculation type (SceltaForm) is prepared, then
' opens it: 1 activity, 2 furnishings with their detail, 3 materials.
Public Class Progressiv_bar
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 12)
        Me.ProgressBar1.Size = New System.Drawing.Size(360, 23)
        Me.Timer1.Interval = 50
        Me.ClientSize = New System.Drawing.Size(384, 47)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preparazione della stampa..."
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The default Maximum is 100, so ten steps of 10 fill the bar after about half a second at 50
    ''' ms; the next tick stops the timer, closes the form and then opens the reports.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub Progressiv_bar_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ProgressBar1.Value = 0
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value < ProgressBar1.Maximum Then
            ProgressBar1.Increment(10)
            Exit Sub
        End If
        Timer1.Stop()
        Me.Close()
        ApriReport()
    End Sub

    ''' <summary>
    ''' SceltaForm 2 opens two report forms, the list and its detail; any other value outside 1 to 3
    ''' opens none.
    ''' </summary>
    Public Sub ApriReport()
        If SceltaForm = 1 Then StampaAttivita.Show()
        If SceltaForm = 2 Then
            StampaArredo.Show()
            StampaDettaglioArredo.Show()
        End If
        If SceltaForm = 3 Then StampaMateriale.Show()
    End Sub

End Class
