Imports System.IO
Imports CrackMe2_DorlaVia

<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class CrackMe2DorlaViaTests
    Private form As MainForm
    ''' <summary>
    ''' The tests create and delete this file in the application's startup folder to choose which
    ''' outcome Save as... produces.
    ''' </summary>
    Private ReadOnly licence As String = Path.Combine(Application.StartupPath, "lic.dat")

    <SetUp>
    Public Sub OpenForm()
        ' Deleting the file before the form is built means each test starts without a licence,
        ' even if an earlier run left one behind.
        File.Delete(licence)
        form = New MainForm()
        form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        form.Dispose()
        ' Deleting again after disposal keeps a licence written by one test from reaching the
        ' next.
        File.Delete(licence)
    End Sub

    Private Function Button(name As String) As Button
        ' Controls(name) searches only the form's direct children, so a button inside a container
        ' would come back as Nothing here.
        Return CType(form.Controls(name), Button)
    End Function

    ''' <summary>Enables Save as..., which Load leaves disabled, by hand and clicks it.</summary>
    Private Function Save() As String
        Button("btnSaveAs").Enabled = True
        ' CaptionOf returns the caption of the message box the click opens, or Nothing if no box
        ' appears.
        Return CaptionOf(AddressOf Button("btnSaveAs").PerformClick)
    End Function

    <Test>
    Public Sub Start_leaves_buttons_disabled_and_label_unregistered()
        Assert.That(Button("btnEnableMe").Enabled, [Is].False)
        Assert.That(Button("btnSaveAs").Enabled, [Is].False)
        Assert.That(form.Controls("LblStat").Text, [Is].EqualTo("Unregistered Crack Me"))
        Assert.That(form.Controls("LblStat").ForeColor, [Is].EqualTo(Color.Red))
    End Sub

    <Test>
    Public Sub Save_without_licence_file_refuses_and_locks()
        ' "License not found" is the caption of the box shown when the file is absent.
        Assert.That(Save(), [Is].EqualTo("License not found"))
        Assert.That(form.Controls("LblStat").Text, [Is].EqualTo("Unregistered Crack Me"))
        Assert.That(form.Controls("LblStat").ForeColor, [Is].EqualTo(Color.Red))
        Assert.That(Button("btnEnableMe").Enabled, [Is].False)
        Assert.That(Button("btnSaveAs").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub Save_with_licence_file_saves_then_never_checks_again()
        ' Only the file's existence is set up here; the contents are never examined by the test.
        File.WriteAllText(licence, "")
        Assert.That(Save(), [Is].Null)
        Assert.That(form.Controls("LblStat").Text, [Is].EqualTo("File saved !"))
        Assert.That(form.Controls("LblStat").ForeColor, [Is].EqualTo(Color.Green))
        File.Delete(licence)
        ' After the file is deleted, a second save opens no box and the label stays at
        ' "Saving...", which shows the licence is not checked again.
        Assert.That(Save(), [Is].Null)
        Assert.That(form.Controls("LblStat").Text, [Is].EqualTo("Saving..."))
    End Sub

    <Test>
    Public Sub Enable_Me_enables_Save_as()
        ' Enable Me starts disabled, so the test enables it by hand before clicking.
        Button("btnEnableMe").Enabled = True
        Button("btnEnableMe").PerformClick()
        Assert.That(Button("btnSaveAs").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub About_opens_its_box()
        ' About is the only button the tests click without enabling it first.
        Assert.That(CaptionOf(AddressOf Button("btnAbout").PerformClick), [Is].EqualTo("About"))
    End Sub
End Class
