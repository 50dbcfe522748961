''' <summary>
''' Walks the fractions and shapes menus from the main menu and checks that each link speaks its
''' title and opens its lesson. The multiplying and dividing lessons replace one another, and the
''' pictures on the shape lessons speak a description of the shape.
''' </summary>
Public Class FractionsShapesTests
    <Fact>
    Public Sub FractionsMenuOpensTheMultiplyingLessonThenTheDividingLessonHidesIt()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label10)
                   Ui.Click(Ui.Forms.Fractions.Label2)
                   Assert.True(Ui.Forms.MultiplyingFractions.Visible)
                   ' The worked example in the lesson text must include the result 8/15.
                   Assert.Contains("8/15", Ui.Forms.MultiplyingFractions.Label4.Text)
                   Ui.Click(Ui.Forms.Fractions.Label4)
                   Assert.True(Ui.Forms.DividingFractions.Visible)
                   ' Opening the dividing lesson hides the multiplying one.
                   Assert.False(Ui.Forms.MultiplyingFractions.Visible)
                   Assert.Equal({"Fractions", "Multiplying Fractions", "Dividing Fractions"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub ShapesMenuOpensEachLessonAndTheLessonsSpeakAndLink()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label2)
                   Dim menu = Ui.Forms.LearningShapes
                   Dim lessons As Form() = {Ui.Forms.CircleDescription, Ui.Forms.SquareDescription, Ui.Forms.TriangleDescription, Ui.Forms.RectangleDescription, Ui.Forms.SeptagonDescription}
                   Dim labels = {menu.Label2, menu.Label3, menu.Label4, menu.Label5, menu.Label6}
                   ' The lessons and labels arrays run in parallel: label i opens lesson i. Each
                   ' lesson is checked hidden first, so its showing comes from that click.
                   For i = 0 To 4
                       Assert.False(lessons(i).Visible)
                       Ui.Click(labels(i))
                       Assert.True(lessons(i).Visible)
                   Next
                   Ui.Click(Ui.Forms.CircleDescription.PictureBox1)
                   Ui.Click(Ui.Forms.CircleDescription.PictureBox2)
                   Ui.Click(Ui.Forms.CircleDescription.PictureBox3)
                   Ui.Click(Ui.Forms.SquareDescription.PictureBox1)
                   ' The first six spoken lines are the menu title and the five lesson names. The
                   ' picture descriptions follow in click order, so only their openings are
                   ' matched.
                   Dim said = Ui.Said()
                   Assert.Equal({"Learning Basic Shapes", "Circle", "Square", "Triangle", "Rectangle", "Septagon"}, said.GetRange(0, 6))
                   Assert.StartsWith("The diameter of a circle", said(6))
                   Assert.StartsWith("The radius of a circle", said(7))
                   Assert.StartsWith("The circumference of a circle", said(8))
                   Assert.StartsWith("This is a square it has 4 equal sides", said(9))
               End Sub)
    End Sub
End Class
