Imports DorlaVia

<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class DorlaViaTests
    Private form As Form1

    <SetUp>
    Public Sub OpenForm()
        ' A new form for each test keeps text typed by one test out of the next.
        form = New Form1()
        form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        form.Dispose()
    End Sub

    Private Function Check(password As String) As String
        ' The text is set directly, and Check returns the caption of the box opened by the click
        ' that follows.
        form.Controls("txt_Pwd").Text = password
        Return CaptionOf(AddressOf CType(form.Controls("btn_Chk"), Button).PerformClick)
    End Function

    <Test>
    Public Sub Start_shows_label_password_box_and_buttons()
        Assert.That(form.Controls("Label1").Text, [Is].EqualTo("Please enter the correct password"))
        Assert.That(form.Controls("txt_Pwd").Visible)
        Assert.That(form.Controls("btn_Chk").Text, [Is].EqualTo("Check"))
        Assert.That(form.Controls("btn_About").Text, [Is].EqualTo("About"))
    End Sub

    <Test>
    Public Sub Check_accepts_the_password()
        ' The accepted password produces a box captioned "Correct!".
        Assert.That(Check("p@55w0rd!"), [Is].EqualTo("Correct!"))
    End Sub

    <Test>
    Public Sub Check_rejects_empty_field_and_untrimmed_near_miss()
        Assert.That(Check(""), [Is].EqualTo("Error!"))
        ' The trailing space still yields "Error!", so the input is compared without trimming.
        Assert.That(Check("p@55w0rd! "), [Is].EqualTo("Error!"))
    End Sub

    <Test>
    Public Sub About_opens_its_box()
        ' The test only checks that some box opens, not what its caption says.
        Assert.That(CaptionOf(AddressOf CType(form.Controls("btn_About"), Button).PerformClick), [Is].Not.Null)
    End Sub
End Class
