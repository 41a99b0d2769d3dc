Public Class InfoScreenTests

    <Fact>
    Public Sub LoadShowsVersionCopyrightAndIcon()
        Dim built = GetType(Buchstabiertafel.InfoScreen).Assembly
        Dim version = built.GetName().Version
        Using screen As New Buchstabiertafel.InfoScreen()
            screen.Show()
            Assert.Equal($"Version {version.Major}.{version.Minor}", screen.Version.Text)
            Assert.Equal(built.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, screen.Copyright.Text)
            Assert.Equal(New Size(16, 16), screen.Icon.Size)
        End Using
    End Sub

    ''' <summary>
    ''' Returns the first and last column of the panel's middle row that are nearer the logo's colour
    ''' than the panel's, as Logo_Paint draws it into a panel of the given size.
    ''' </summary>
    Private Shared Function LogoColumns(panelSize As Size) As Tuple(Of Integer, Integer)
        Dim logo As Integer = Global.Buchstabiertafel.My.Resources.Logo_IMO.GetPixel(0, 0).R
        Using screen As New Buchstabiertafel.InfoScreen()
            screen.Show()
            screen.pnlLogo.Size = panelSize
            Dim background As Integer = screen.pnlLogo.BackColor.R
            Using bmp As New Bitmap(panelSize.Width, panelSize.Height)
                screen.pnlLogo.DrawToBitmap(bmp, New Rectangle(Point.Empty, panelSize))
                Dim columns = Enumerable.Range(0, panelSize.Width).Where(
                    Function(x)
                        Dim red As Integer = bmp.GetPixel(x, panelSize.Height \ 2).R
                        Return Math.Abs(red - logo) < Math.Abs(red - background)
                    End Function).ToList()
                Return Tuple.Create(columns.First(), columns.Last())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub LogoKeepsAspectRatioAtPanelHeightCentred()
        ' The 400x100 placeholder at 50 pixels high is 200 wide, centred in a 300-wide panel.
        Assert.Equal(Tuple.Create(50, 249), LogoColumns(New Size(300, 50)))
        ' In a 100-wide panel it starts at -50 and is clipped on both sides.
        Assert.Equal(Tuple.Create(0, 99), LogoColumns(New Size(100, 50)))
    End Sub

End Class
