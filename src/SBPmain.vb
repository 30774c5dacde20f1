' Works out where a click lands on each of three buttons and reacts to it. Each click handler
' turns the screen mouse position into pixels inside the button by subtracting the form's
' position, the border and title bar from Frame, and the button's offset. The first and third
' handlers then express that point in polar form around the button centre with CreatePolarCoord,
' while the second maps it onto a fixed grid. The second handler keeps its input in the SmartText
' field across clicks, and the third rotates a picture box image or restores it from BaseImage.
' Load must run before any click because it sets the captions and stores BaseImage.
Option Explicit On
Option Infer Off

Public Class SBPmain

#Region " application of generic structure "
    ''' <summary>
    ''' Pixel positions held as Short. Double results stored here are rounded by Visual Basic's
    ''' conversion, with halves going to the even number, so a width of 121 divided by 2 gives 60.
    ''' </summary>
    Public Structure Coordinate
        Dim X As Short
        Dim Y As Short
    End Structure

    ''' <summary>
    ''' Arc is a bearing in degrees, clockwise from straight up, from 0 to below 360. Cosinus and
    ''' Sinus are the x and y offsets divided by Radius. Screen y grows downward, so a negative
    ''' Sinus means the point lies above the reference.
    ''' </summary>
    Public Structure PolarCoordinate
        Dim Arc As Double
        Dim Radius As Double
        Dim Cosinus As Double
        Dim Sinus As Double
    End Structure

    ''' <summary>
    ''' Border is the thickness of one side edge of a window, and Bar is the extra height at the top
    ''' beyond that edge.
    ''' </summary>
    Public Structure FrameSize
        Dim Border As Short
        Dim Bar As Short
    End Structure
#End Region

#Region " procedures to determine framesize "

    ''' <summary>
    ''' Assumes the left, right and bottom edges are equal. Half the width difference is one border,
    ''' and what is left of the height difference after two borders is the bar; outer 816 by 489
    ''' with inner 800 by 450 gives Border 8 and Bar 23.
    ''' </summary>
    Public Function ObjectFrame(ByVal OuterWidth As Integer, ByVal OuterHeight As Integer, ByVal InnerWidth As Integer, ByVal InnerHeight As Integer) As FrameSize
        Dim WindowFrame As FrameSize

        WindowFrame.Border = (OuterWidth - InnerWidth) / 2
        WindowFrame.Bar = OuterHeight - InnerHeight - 2 * WindowFrame.Border

        Return WindowFrame
    End Function

#End Region

#Region " create polar coordinate on x,y frame "

    ''' <summary>
    ''' Same arithmetic as ObjectFrame, read from a form's outer size and its ClientSize; the click
    ''' handlers use it to step from the form's screen position into its client area.
    ''' </summary>
    Public Function Frame(ByVal Element As Form) As FrameSize
        Dim WindowFrame As FrameSize

        WindowFrame.Border = (Element.Width - Element.ClientSize.Width) / 2
        WindowFrame.Bar = Element.Height - Element.ClientSize.Height - 2 * WindowFrame.Border

        Return WindowFrame
    End Function

    Public Function CreateRadius(ByVal Point As Coordinate, ByVal Referencepoint As Coordinate) As Double
        Dim Hypotenusa As Double

        ' Euclidean distance between the points; offsets of 3 and 4 give 5.
        Hypotenusa = ((Point.X - Referencepoint.X) ^ 2 + (Point.Y - Referencepoint.Y) ^ 2) ^ 0.5
        Return Hypotenusa
    End Function

    Public Function CreateSinus(ByVal Point As Coordinate, ByVal Referencepoint As Coordinate) As Double
        Dim Hyp As Double
        Dim Opp As Double

        Hyp = ((Point.X - Referencepoint.X) ^ 2 + (Point.Y - Referencepoint.Y) ^ 2) ^ 0.5
        ' The / operator divides as Double, so when Point equals Referencepoint the distance is 0
        ' and the result is NaN rather than an exception.
        Opp = (Point.Y - Referencepoint.Y) / Hyp
        Return Opp
    End Function

    Public Function CreateCosinus(ByVal Point As Coordinate, ByVal Referencepoint As Coordinate) As Double
        Dim Hyp As Double
        Dim Adj As Double

        Hyp = ((Point.X - Referencepoint.X) ^ 2 + (Point.Y - Referencepoint.Y) ^ 2) ^ 0.5
        Adj = (Point.X - Referencepoint.X) / Hyp
        Return Adj
    End Function

    Public Function CreateDegree(ByVal Point As Coordinate, ByVal Referencepoint As Coordinate) As Double
        Dim Hyp As Double
        Dim Opp As Double
        Dim Adj As Double
        Dim Arc As Double
        Dim Degree As Double

        Hyp = ((Point.X - Referencepoint.X) ^ 2 + (Point.Y - Referencepoint.Y) ^ 2) ^ 0.5
        Opp = (Point.Y - Referencepoint.Y) / Hyp
        Adj = (Point.X - Referencepoint.X) / Hyp
        ' Acos only returns 0 to 180 degrees, so the sign of Opp decides which half of the circle
        ' the point is in.
        Arc = Math.Acos(Adj) * (180 / Math.PI)

        ' These branches turn the angle into a clockwise bearing from up: up (0,-10) gives Arc 90
        ' and Degree 0, right (10,0) gives 90, down (0,10) gives 180, left (-10,0) gives 270, and
        ' up-left (-1,-1) gives 450-135 = 315. With NaN inputs no branch matches and Degree stays
        ' 0.
        If Adj >= 0 And Opp < 0 Then
            Degree = 90 - Arc
        ElseIf Adj >= 0 And Opp >= 0 Then
            Degree = 90 + Arc
        ElseIf Adj < 0 And Opp >= 0 Then
            Degree = 90 + Arc
        ElseIf Adj < 0 And Opp < 0 Then
            Degree = 450 - Arc
        End If

        Return Degree
    End Function

    ''' <summary>
    ''' Combines the distance, sine, cosine and bearing steps above into one result. A point on the
    ''' reference gives Radius 0, NaN Cosinus and Sinus, and Arc 0.
    ''' </summary>
    Public Function CreatePolarCoord(ByVal Point As Coordinate, ByVal Referencepoint As Coordinate) As PolarCoordinate
        Dim PolarCoord As PolarCoordinate
        Dim Widthangle As Double

        PolarCoord.Radius = ((Point.X - Referencepoint.X) ^ 2 + (Point.Y - Referencepoint.Y) ^ 2) ^ 0.5
        PolarCoord.Cosinus = (Point.X - Referencepoint.X) / PolarCoord.Radius
        PolarCoord.Sinus = (Point.Y - Referencepoint.Y) / PolarCoord.Radius
        Widthangle = Math.Acos(PolarCoord.Cosinus) * (180 / Math.PI)

        If PolarCoord.Cosinus >= 0 And PolarCoord.Sinus < 0 Then
            PolarCoord.Arc = 90 - Widthangle
        ElseIf PolarCoord.Cosinus >= 0 And PolarCoord.Sinus >= 0 Then
            PolarCoord.Arc = 90 + Widthangle
        ElseIf PolarCoord.Cosinus < 0 And PolarCoord.Sinus >= 0 Then
            PolarCoord.Arc = 90 + Widthangle
        ElseIf PolarCoord.Cosinus < 0 And PolarCoord.Sinus < 0 Then
            PolarCoord.Arc = 450 - Widthangle
        End If

        Return PolarCoord
    End Function
#End Region

#Region " procedure smartbutton01 "

    Private Sub SmartButton01_Click(sender As Object, e As EventArgs) Handles SmartButton01.Click

        Dim ScreenMouse As Coordinate
        Dim FormCoord As Coordinate
        Dim WindowFrame As FrameSize
        Dim ButtonCoord As Coordinate
        Dim ButtonMouse As Coordinate
        Dim CenterButton As Coordinate
        Dim PointAtZero As New Coordinate With {.X = 0, .Y = 0}
        Dim CheckVector As PolarCoordinate
        Dim Mousevector As PolarCoordinate


        'create center referencepoint
        CenterButton.X = SmartButton01.Width / 2
        CenterButton.Y = SmartButton01.Height / 2

        'needed to calculate mouse location
        ScreenMouse.X = MousePosition.X
        ScreenMouse.Y = MousePosition.Y
        FormCoord.X = Left
        FormCoord.Y = Top
        WindowFrame = Frame(Me)
        ButtonCoord.X = SmartButton01.Left
        ButtonCoord.Y = SmartButton01.Top

        'calcute mouse location 
        'when mouse enter button it will determine the mouse location 
        'on the button, in this case in the x, y frame
        ButtonMouse.X = ScreenMouse.X - FormCoord.X - WindowFrame.Border - ButtonCoord.X
        ButtonMouse.Y = ScreenMouse.Y - FormCoord.Y - WindowFrame.Border - WindowFrame.Bar - ButtonCoord.Y

        'present mouse button location x,y coordinates
        XposMouse01Value.Text = ButtonMouse.X
        YposMouse01Value.Text = ButtonMouse.Y

        'present center button 
        XposCenterValue.Text = CenterButton.X
        YposCenterValue.Text = CenterButton.Y

        'activate center reference point check vector
        CheckVector = CreatePolarCoord(PointAtZero, CenterButton)
        XposCheckValue.Text = PointAtZero.X
        YposCheckValue.Text = PointAtZero.Y
        RadiusCheckVectorValue.Text = CheckVector.Radius
        CosinusCheckVectorValue.Text = CheckVector.Cosinus
        SinusCheckVectorValue.Text = CheckVector.Sinus
        ArcCheckVectorValue.Text = CheckVector.Arc

        'create polar coordinate of mousevector
        Mousevector = CreatePolarCoord(ButtonMouse, CenterButton)
        RadiusMouseVector01Value.Text = Mousevector.Radius
        CosinusMouseVector01Value.Text = Mousevector.Cosinus
        SinusMouseVector01Value.Text = Mousevector.Sinus
        ArcMouseVector01Value.Text = Mousevector.Arc

        'compare mousevector with checkvector to determine 
        'position of mouse on button
        If Mousevector.Radius < (CheckVector.Radius / 5) Then
            Button01ResultValue.Text = "Center"
        ElseIf Mousevector.Sinus < CheckVector.Sinus Then
            Button01ResultValue.Text = "Top"
        ElseIf Mousevector.Sinus > -CheckVector.Sinus Then
            Button01ResultValue.Text = "Bottom"
        ElseIf Mousevector.Cosinus < -CheckVector.Cosinus Then
            Button01ResultValue.Text = "Left"
        ElseIf Mousevector.Cosinus > CheckVector.Cosinus Then
            Button01ResultValue.Text = "Right"
        Else
            Button01ResultValue.Text = "Nothing"
        End If
    End Sub

#End Region

#Region " procedure smartbutton02 "

    ''' <summary>
    ''' Digits entered so far, kept between clicks. It starts as Nothing, which Visual Basic
    ''' concatenation and comparison treat as an empty string.
    ''' </summary>
    Dim SmartText As String

    Private Sub SmartButton02_Click(sender As Object, e As EventArgs) Handles SmartButton02.Click

        Dim ScreenMouse As Coordinate
        Dim FormCoord As Coordinate
        Dim WindowFrame As FrameSize
        Dim ButtonCoord As Coordinate
        Dim ButtonMouse As Coordinate

        'needed to calculate mouse location
        ScreenMouse.X = MousePosition.X
        ScreenMouse.Y = MousePosition.Y
        FormCoord.X = Left
        FormCoord.Y = Top
        WindowFrame = Frame(Me)
        ButtonCoord.X = SmartButton02.Left
        ButtonCoord.Y = SmartButton02.Top

        'calcute mouse location 
        'when mouse enter button it will determine the mouse location 
        'on the button, in this case in the x, y frame
        ButtonMouse.X = ScreenMouse.X - FormCoord.X - WindowFrame.Border - ButtonCoord.X
        ButtonMouse.Y = ScreenMouse.Y - FormCoord.Y - WindowFrame.Border - WindowFrame.Bar - ButtonCoord.Y

        'present mouse button location x,y coordinates
        XposMouse02Value.Text = ButtonMouse.X
        YposMouse02Value.Text = ButtonMouse.Y

        'button smart is formated in 3 columns
        '|1    |2    |3    |
        Select Case ButtonMouse.X
            Case 0 To 39
                Select Case ButtonMouse.Y
                    Case 0 To 29
                        SmartText = SmartText & "1"
                    Case 30 To 59
                        SmartText = SmartText & "4"
                    Case 60 To 89
                        SmartText = SmartText & "7"
                    Case 90 To 119
                        ' The Cl cell clears all input.
                        SmartText = ""
                End Select
            Case 40 To 79
                Select Case ButtonMouse.Y
                    Case 0 To 29
                        SmartText = SmartText & "2"
                    Case 30 To 59
                        SmartText = SmartText & "5"
                    Case 60 To 89
                        SmartText = SmartText & "8"
                    Case 90 To 119
                        SmartText = SmartText & "0"
                End Select
            Case 80 To 119
                Select Case ButtonMouse.Y
                    Case 0 To 29
                        SmartText = SmartText & "3"
                    Case 30 To 59
                        SmartText = SmartText & "6"
                    Case 60 To 89
                        SmartText = SmartText & "9"
                    Case 90 To 119
                        If SmartText <> "" Then
                            ' Keeps all but the last character, so 123 becomes 12; the guard stops
                            ' Mid from getting a negative length when the text is empty.
                            SmartText = Mid(SmartText, 1, Len(SmartText) - 1)
                        End If
                End Select
        End Select

        Button02ResultValue.Text = SmartText

    End Sub

#End Region

#Region " procedure smartbutton03 "

    ''' <summary>
    ''' Unrotated copy of the picture box's starting image, taken in Load and used as the source for
    ''' every reset.
    ''' </summary>
    Private BaseImage As Image

    ''' <summary>
    ''' The caption spacing lines up with the click regions the handlers test. Cloning the image
    ''' requires Button03PictureBox to already hold one.
    ''' </summary>
    Private Sub SBPmain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim ButtonLabel As String

        ButtonLabel = "Top" & vbNewLine &
                    vbNewLine &
                    vbNewLine &
                    vbNewLine &
                    "Left         Center         Right" &
                    vbNewLine &
                    vbNewLine &
                    vbNewLine &
                    vbNewLine &
                    "Bottom"
        SmartButton01.Text = ButtonLabel

        ButtonLabel = "1    2    3" &
                                    vbNewLine &
                                    vbNewLine &
                                    "4    5    6" &
                                    vbNewLine &
                                    vbNewLine &
                                    "7    8    9" &
                                    vbNewLine &
                                    vbNewLine &
                                    "Cl   0   Bs"
        SmartButton02.Text = ButtonLabel

        BaseImage = Button03PictureBox.Image.Clone

    End Sub

    Private Sub SmartButton03_Click(sender As Object, e As EventArgs) Handles SmartButton03.Click
        Dim ScreenMouse As Coordinate
        Dim FormCoord As Coordinate
        Dim WindowFrame As FrameSize
        Dim ButtonCoord As Coordinate
        Dim ButtonMouse As Coordinate
        Dim CenterButton As Coordinate
        Dim Mousevector As PolarCoordinate
        Dim ImgBitMap As Bitmap

        'needed to calculate mouse location
        ScreenMouse.X = MousePosition.X
        ScreenMouse.Y = MousePosition.Y
        FormCoord.X = Left
        FormCoord.Y = Top
        WindowFrame = Frame(Me)
        ButtonCoord.X = SmartButton03.Left
        ButtonCoord.Y = SmartButton03.Top

        'calcute mouse location 
        'when mouse enter button it will determine the mouse location 
        'on the button, in this case in the x, y frame
        ButtonMouse.X = ScreenMouse.X - FormCoord.X - WindowFrame.Border - ButtonCoord.X
        ButtonMouse.Y = ScreenMouse.Y - FormCoord.Y - WindowFrame.Border - WindowFrame.Bar - ButtonCoord.Y

        'present mouse button location x,y coordinates
        XposMouse03Value.Text = ButtonMouse.X
        YposMouse03Value.Text = ButtonMouse.Y

        'create center reference point
        CenterButton.X = SmartButton03.Width / 2
        CenterButton.Y = SmartButton03.Height / 2

        'create mouse polar coordinates
        Mousevector = CreatePolarCoord(ButtonMouse, CenterButton)
        ArcMouseVector03Value.Text = Mousevector.Arc

        'no checkvector here, no reference point, so straigth away
        'direction so no checking hit required

        If Mousevector.Arc >= 315 Or Mousevector.Arc < 45 Then
            Button03ResultValue.Text = "Top, Reset image"
            ' A fresh clone is made each time. Assigning BaseImage itself would let the next
            ' rotation change the stored original. The replaced copy is released.
            ImgBitMap = Button03PictureBox.Image
            Button03PictureBox.Image = BaseImage.Clone
            ImgBitMap.Dispose()
        ElseIf Mousevector.Arc >= 45 And Mousevector.Arc < 135 Then
            Button03ResultValue.Text = "Right, Turn image 90 degree clockwise"
            ' The cast requires the image to be a Bitmap. RotateFlip changes that bitmap in place,
            ' so rotations add up over clicks until a Top click resets the image.
            ImgBitMap = Button03PictureBox.Image
            ImgBitMap.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Button03PictureBox.Image = ImgBitMap
        ElseIf Mousevector.Arc >= 135 And Mousevector.Arc < 225 Then
            Button03ResultValue.Text = "Bottom, Turn image 180 degree"
            ImgBitMap = Button03PictureBox.Image
            ImgBitMap.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Button03PictureBox.Image = ImgBitMap
        ElseIf Mousevector.Arc >= 225 And Mousevector.Arc < 315 Then
            Button03ResultValue.Text = "Left, Turn image 90 degree anti-clockwise"
            ImgBitMap = Button03PictureBox.Image
            ' A 270-degree clockwise turn is the same as 90 degrees anticlockwise.
            ImgBitMap.RotateFlip(RotateFlipType.Rotate270FlipNone)
            Button03PictureBox.Image = ImgBitMap
        End If

    End Sub

#End Region

End Class
