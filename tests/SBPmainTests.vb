''' <summary>
''' Each test shows SBPmain as the program does and clicks its buttons: the cursor is put where the
''' click handler's own sums place the point (x, y) on the button, then the button is clicked.
''' </summary>
Public Class SBPmainTests

    ''' <summary>
    ''' PerformClick raises Click without any real mouse event, so the point reaches the handler
    ''' only through Cursor.Position; X and Y are counted from the button's top-left corner, and
    ''' only the vertical sum adds the title bar.
    ''' </summary>
    Private Shared Sub ClickAt(Window As SBPmain, Target As Button, X As Integer, Y As Integer)
        Dim WindowFrame As SBPmain.FrameSize = Window.Frame(Window)

        Cursor.Position = New Point(Window.Left + WindowFrame.Border + Target.Left + X,
                                    Window.Top + WindowFrame.Border + WindowFrame.Bar + Target.Top + Y)
        Target.PerformClick()
    End Sub

    ''' <summary>
    ''' Columns are scanned before rows and the first exact red pixel wins; with no red pixel the
    ''' result is Nothing, which reads as (0, 0).
    ''' </summary>
    Private Shared Function MarkedPixel(Picture As Image) As Point
        ' The picture must really be a Bitmap for this conversion to succeed.
        Dim Pixels As Bitmap = Picture

        For X As Integer = 0 To Pixels.Width - 1
            For Y As Integer = 0 To Pixels.Height - 1
                ' ARGB values are compared because Color equality also weighs the known-colour
                ' name, and GetPixel returns an unnamed colour.
                If Pixels.GetPixel(X, Y).ToArgb() = Color.Red.ToArgb() Then Return New Point(X, Y)
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ProgramStartsWithItsWindow()
        ' The assembly path is quoted so a path with spaces stays one argument to mono, and shell
        ' execution is off so mono itself is started.
        Dim Program As Process = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(SBPmain).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})

        Try
            ' WaitForExit returns True only if the process ended within five seconds, so False
            ' here means it was still running.
            Assert.False(Program.WaitForExit(5000), "the program ended at its start")
        Finally
            ' Kill runs in Finally so the window never outlives the test, even when the assertion
            ' fails.
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub LoadLabelsTheButtons()
        Using Window As New SBPmain()
            ' Show raises the form's Load event, so the texts are read only after loading has run.
            Window.Show()

            Assert.Equal("Smart Button Project", Window.Text)
            Assert.StartsWith("Top" & vbNewLine, Window.SmartButton01.Text)
            Assert.Contains("Left         Center         Right", Window.SmartButton01.Text)
            Assert.EndsWith(vbNewLine & "Bottom", Window.SmartButton01.Text)
            Assert.StartsWith("1    2    3" & vbNewLine, Window.SmartButton02.Text)
            Assert.EndsWith(vbNewLine & "Cl   0   Bs", Window.SmartButton02.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DirectionPadShowsTheVectorsAndTheZone()
        Using Window As New SBPmain()
            Window.Show()
            Dim Pad As Button = Window.SmartButton01
            ' The division gives a Double that the Short conversion rounds half to even, so a
            ' width of 121 gives 60.
            Dim CenterX As Short = Pad.Width / 2
            Dim CenterY As Short = Pad.Height / 2

            ' Fifty pixels straight up gives arc 0, so the cosinus field holds sin 0 = 0 and the
            ' sinus field holds -cos 0 = -1, as the polar test below confirms.
            ClickAt(Window, Pad, CenterX, CenterY - 50)
            Assert.Equal(CStr(CenterX), Window.XposMouse01Value.Text)
            Assert.Equal(CStr(CenterY - 50), Window.YposMouse01Value.Text)
            Assert.Equal(CStr(CenterX), Window.XposCenterValue.Text)
            Assert.Equal(CStr(CenterY), Window.YposCenterValue.Text)
            ' The check point is the button's own top-left corner, so its vector to the centre is
            ' the half diagonal, pointing up-left with both components negative.
            Assert.Equal("0", Window.XposCheckValue.Text)
            Assert.Equal("0", Window.YposCheckValue.Text)
            Assert.Equal(CStr((CInt(CenterX) ^ 2 + CInt(CenterY) ^ 2) ^ 0.5), Window.RadiusCheckVectorValue.Text)
            Assert.True(CDbl(Window.CosinusCheckVectorValue.Text) < 0 And CDbl(Window.SinusCheckVectorValue.Text) < 0)
            Assert.InRange(CDbl(Window.ArcCheckVectorValue.Text), 270.0, 360.0)
            Assert.Equal("50", Window.RadiusMouseVector01Value.Text)
            Assert.Equal("0", Window.CosinusMouseVector01Value.Text)
            Assert.Equal("-1", Window.SinusMouseVector01Value.Text)
            Assert.Equal("0", Window.ArcMouseVector01Value.Text)
            Assert.Equal("Top", Window.Button01ResultValue.Text)

            ' The centre zone is a fifth of the half diagonal; past it the nearer axis wins.
            ClickAt(Window, Pad, CenterX + 10, CenterY - 10)
            Assert.Equal("Center", Window.Button01ResultValue.Text)
            ClickAt(Window, Pad, CenterX, CenterY)
            Assert.Equal("Center", Window.Button01ResultValue.Text)
            ' Here |dy| = 60 beats |dx| = 20, so the vertical axis decides and a positive y, which
            ' is downward on screen, means Bottom.
            ClickAt(Window, Pad, CenterX + 20, CenterY + 60)
            Assert.Equal("Bottom", Window.Button01ResultValue.Text)
            ClickAt(Window, Pad, CenterX - 60, CenterY + 20)
            Assert.Equal("Left", Window.Button01ResultValue.Text)
            ClickAt(Window, Pad, CenterX + 60, CenterY - 20)
            Assert.Equal("Right", Window.Button01ResultValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadBuildsTheCode()
        Using Window As New SBPmain()
            Window.Show()
            Dim Keypad As Button = Window.SmartButton02

            ' The expected digits place keypad cells 40 px wide and 30 px high in three columns,
            ' so (20, 15) is the first cell, the one labelled 1.
            ClickAt(Window, Keypad, 20, 15)
            Assert.Equal("20", Window.XposMouse02Value.Text)
            Assert.Equal("15", Window.YposMouse02Value.Text)
            ' (60, 45), (100, 75) and (60, 105) fall in the cells labelled 5, 9 and 0.
            ClickAt(Window, Keypad, 60, 45)
            ClickAt(Window, Keypad, 100, 75)
            ClickAt(Window, Keypad, 60, 105)
            Assert.Equal("1590", Window.Button02ResultValue.Text)
            ' The third cell of the fourth row is Bs and drops the last digit; the first cell of
            ' that row, Cl, clears the code.
            ClickAt(Window, Keypad, 100, 105)
            Assert.Equal("159", Window.Button02ResultValue.Text)
            ClickAt(Window, Keypad, 20, 105)
            Assert.Equal("", Window.Button02ResultValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadBackspaceOnEmptyCodeAndClicksOutsideTheCellsChangeNothing()
        Using Window As New SBPmain()
            Window.Show()
            Dim Keypad As Button = Window.SmartButton02

            ' 119 is the last pixel of the last column and row, so this is Bs on an empty code.
            ClickAt(Window, Keypad, 119, 119)
            Assert.Equal("", Window.Button02ResultValue.Text)
            ClickAt(Window, Keypad, 0, 0)
            ' (79, 59) is still the 5 cell, since it covers x 40 to 79 and y 30 to 59.
            ClickAt(Window, Keypad, 79, 59)
            Assert.Equal("15", Window.Button02ResultValue.Text)
            ' These three points lie just past the right, bottom and left edges of the 120 × 120
            ' cell grid.
            ClickAt(Window, Keypad, 120, 10)
            ClickAt(Window, Keypad, 10, 120)
            ClickAt(Window, Keypad, -1, 10)
            Assert.Equal("15", Window.Button02ResultValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ArrowButtonTurnsThePictureAndTopRestoresTheOriginal()
        Using Window As New SBPmain()
            ' A single red pixel off the diagonal lands in a distinct place after each turn, so
            ' MarkedPixel tells the turns apart.
            Dim Marked As New Bitmap(62, 62)
            Marked.SetPixel(10, 0, Color.Red)
            Window.Button03PictureBox.Image = Marked
            Window.Show()
            Dim Turner As Button = Window.SmartButton03
            Dim CenterX As Short = Turner.Width / 2
            Dim CenterY As Short = Turner.Height / 2

            ClickAt(Window, Turner, CenterX + 20, CenterY)
            Assert.Equal("Right, Turn image 90 degree clockwise", Window.Button03ResultValue.Text)
            Assert.Equal(CStr(CenterX + 20), Window.XposMouse03Value.Text)
            Assert.Equal(CStr(CenterY), Window.YposMouse03Value.Text)
            Assert.Equal("90", Window.ArcMouseVector03Value.Text)
            ' A clockwise turn of a 62-pixel square maps (x, y) to (61 - y, x), so (10, 0) goes to
            ' (61, 10).
            Assert.Equal(New Point(61, 10), MarkedPixel(Window.Button03PictureBox.Image))
            ' A second Right click turns the already turned picture, so the turns add up: (61, 10)
            ' goes to (51, 61).
            ClickAt(Window, Turner, CenterX + 20, CenterY + 5)
            Assert.Equal(New Point(51, 61), MarkedPixel(Window.Button03PictureBox.Image))

            ClickAt(Window, Turner, CenterX, CenterY - 20)
            Assert.Equal("Top, Reset image", Window.Button03ResultValue.Text)
            Assert.Equal(New Point(10, 0), MarkedPixel(Window.Button03PictureBox.Image))

            ' Bottom starts from the restored picture, and 180 degrees maps (x, y) to (61 - x, 61
            ' - y), giving (51, 61).
            ClickAt(Window, Turner, CenterX, CenterY + 20)
            Assert.Equal("Bottom, Turn image 180 degree", Window.Button03ResultValue.Text)
            Assert.Equal(New Point(51, 61), MarkedPixel(Window.Button03PictureBox.Image))

            ' The picture is restored first, so the anticlockwise turn, (x, y) to (y, 61 - x),
            ' acts on the original and gives (0, 51).
            ClickAt(Window, Turner, CenterX, CenterY - 20)
            ClickAt(Window, Turner, CenterX - 20, CenterY)
            Assert.Equal("Left, Turn image 90 degree anti-clockwise", Window.Button03ResultValue.Text)
            Assert.Equal(New Point(0, 51), MarkedPixel(Window.Button03PictureBox.Image))
        End Using
    End Sub

    <Fact>
    Public Sub PolarCoordinatesStartStraightUpAndGrowClockwise()
        Using Window As New SBPmain()
            Dim Reference As New SBPmain.Coordinate With {.X = 100, .Y = 100}
            ' Each row holds x, y and the expected arc; screen y grows downward, so (119, 81) lies
            ' up-right at 45 degrees.
            Dim Points As Integer(,) = {{100, 50, 0}, {119, 81, 45}, {150, 100, 90}, {119, 119, 135},
                                        {100, 150, 180}, {81, 119, 225}, {50, 100, 270}, {81, 81, 315}}

            For Row As Integer = 0 To Points.GetUpperBound(0)
                Dim Point As New SBPmain.Coordinate With {.X = Points(Row, 0), .Y = Points(Row, 1)}
                Dim Polar As SBPmain.PolarCoordinate = Window.CreatePolarCoord(Point, Reference)
                Dim Radius As Double = ((Point.X - 100) ^ 2 + (Point.Y - 100) ^ 2) ^ 0.5

                ' The last argument is the number of decimal places compared.
                Assert.Equal(Points(Row, 2), Polar.Arc, 9)
                Assert.Equal(Points(Row, 2), Window.CreateDegree(Point, Reference), 9)
                Assert.Equal(Radius, Polar.Radius, 9)
                Assert.Equal(Radius, Window.CreateRadius(Point, Reference), 9)
                ' Cosinus is expected to be sin(arc) and Sinus to be -cos(arc), that is dx / r and
                ' dy / r in screen axes; at (150, 100) they are 1 and 0.
                Assert.Equal(Math.Sin(Points(Row, 2) * Math.PI / 180), Polar.Cosinus, 9)
                Assert.Equal(Polar.Cosinus, Window.CreateCosinus(Point, Reference), 9)
                Assert.Equal(-Math.Cos(Points(Row, 2) * Math.PI / 180), Polar.Sinus, 9)
                Assert.Equal(Polar.Sinus, Window.CreateSinus(Point, Reference), 9)
            Next

            ' On the reference point both components are 0 / 0, which gives NaN in Double
            ' arithmetic.
            Dim OnReference As SBPmain.PolarCoordinate = Window.CreatePolarCoord(Reference, Reference)
            Assert.Equal(0.0, OnReference.Radius)
            Assert.Equal(0.0, OnReference.Arc)
            Assert.True(Double.IsNaN(OnReference.Cosinus) And Double.IsNaN(OnReference.Sinus))
        End Using
    End Sub

    <Fact>
    Public Sub FrameSizeSplitsBorderAndBar()
        Using Window As New SBPmain(), Plain As New Form With {.FormBorderStyle = FormBorderStyle.None}
            ' The arguments are outer width, outer height, client width and client height: 903 -
            ' 887 = 16 gives a border of 8 per side, and 476 - 437 - 2 × 8 = 23 gives the bar.
            Dim Sizes As SBPmain.FrameSize = Window.ObjectFrame(903, 476, 887, 437)
            Assert.Equal(8S, Sizes.Border)
            Assert.Equal(23S, Sizes.Bar)

            Window.Show()
            Sizes = Window.Frame(Window)
            ' On a real window Frame must match ObjectFrame fed with that window's outer and
            ' client sizes.
            Assert.Equal(Window.ObjectFrame(Window.Width, Window.Height, Window.ClientSize.Width, Window.ClientSize.Height), Sizes)
            Assert.True(Sizes.Bar > 0)

            Plain.Show()
            Sizes = Window.Frame(Plain)
            Assert.Equal(0S, Sizes.Border)
            Assert.Equal(0S, Sizes.Bar)
        End Using
    End Sub

End Class
