Imports System.Windows.Forms.DataVisualization.Charting

Namespace TemperatureCross
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Class ChartForm
        Inherits System.Windows.Forms.Form

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Dim ChartArea1 As New ChartArea
            Dim Legend1 As New Legend
            Me.Chart1 = New Chart
            Me.CoCurrentPictureBox = New System.Windows.Forms.PictureBox
            Me.CounterCurrPictureBox = New System.Windows.Forms.PictureBox
            Me.SuspendLayout()
            '
            'Chart1
            '
            ChartArea1.Name = "ChartArea1"
            Me.Chart1.ChartAreas.Add(ChartArea1)
            Legend1.Name = "Legend1"
            Me.Chart1.Legends.Add(Legend1)
            Me.Chart1.Location = New System.Drawing.Point(0, 0)
            Me.Chart1.Name = "Chart1"
            Me.Chart1.Size = New System.Drawing.Size(784, 420)
            Me.Chart1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
            '
            'CoCurrentPictureBox
            '
            Me.CoCurrentPictureBox.Location = New System.Drawing.Point(12, 426)
            Me.CoCurrentPictureBox.Name = "CoCurrentPictureBox"
            Me.CoCurrentPictureBox.Size = New System.Drawing.Size(240, 60)
            Me.CoCurrentPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
            '
            'CounterCurrPictureBox
            '
            Me.CounterCurrPictureBox.Location = New System.Drawing.Point(12, 426)
            Me.CounterCurrPictureBox.Name = "CounterCurrPictureBox"
            Me.CounterCurrPictureBox.Size = New System.Drawing.Size(240, 60)
            Me.CounterCurrPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
            '
            'ChartForm
            '
            Me.ClientSize = New System.Drawing.Size(784, 492)
            Me.Controls.Add(Me.Chart1)
            Me.Controls.Add(Me.CoCurrentPictureBox)
            Me.Controls.Add(Me.CounterCurrPictureBox)
            Me.Name = "ChartForm"
            Me.Text = "Temperature Profile"
            Me.ResumeLayout(False)
        End Sub

        Public WithEvents Chart1 As Chart
        Public WithEvents CoCurrentPictureBox As System.Windows.Forms.PictureBox
        Public WithEvents CounterCurrPictureBox As System.Windows.Forms.PictureBox
    End Class
End Namespace
