Imports System.Drawing.Drawing2D

Public Class InfoScreen

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)

        MyBase.OnLoad(e)

        Me.Icon = New Icon(My.Resources.ABC, 16, 16)

        ' The designer text of Version serves as the format pattern, so it must hold {0} and {1}
        ' placeholders for major and minor.
        Me.Version.Text = String.Format(Me.Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        Me.Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub Logo_Paint(sender As Object, e As PaintEventArgs) Handles pnlLogo.Paint

        With e.Graphics

            .InterpolationMode = InterpolationMode.HighQualityBicubic
            .SmoothingMode = SmoothingMode.HighQuality
            .PixelOffsetMode = PixelOffsetMode.HighQuality

            Dim img = My.Resources.Logo_IMO

            Dim targetHeight = Me.pnlLogo.Height

            ' Keeps the aspect ratio: a 400x100 image in a 50-high panel gets width 200, and
            ' startx may go negative when the panel is narrower.
            Dim rectWidth As Single = img.Width * targetHeight / img.Height

            Dim startx = (Me.pnlLogo.Width - rectWidth) / 2.0F

            Dim rect As New RectangleF(New PointF(startx, 0), New SizeF(rectWidth, targetHeight))

            e.Graphics.DrawImage(img, rect)

            img.Dispose()

        End With

    End Sub

End Class
