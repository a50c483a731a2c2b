Imports System.Windows.Forms
Imports Xunit

' Windows Forms under Mono is not thread-safe, so the test classes must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the form PowersOf2 as the program makes it: typed text in TextBox1, a click on Button1.
''' </summary>
Public Class PowersOf2Tests
    Implements IDisposable

    Private ReadOnly form As New Global.PowersOf2.PowersOf2()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private ReadOnly Property Result As TextBox
        Get
            Return CType(form.Controls("TextBox2"), TextBox)
        End Get
    End Property

    ''' <summary>
    ''' Types the text and clicks Button1. Returns whether the click opened a dialog, which a
    ''' timer ticking inside the dialog's loop closes again.
    ''' </summary>
    Private Function Click(typed As String) As Boolean
        Dim dialogShown = False
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot form Then
                        dialogShown = True
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        form.Controls("TextBox1").Text = typed
        closer.Start()
        Try
            CType(form.Controls("Button1"), Button).PerformClick()
        Finally
            closer.Dispose()
        End Try
        Return dialogShown
    End Function

    <Fact>
    Public Sub Start_MakesTheFormWithTitlePictureAndIcon()
        Assert.Equal("Convert The Powers Of 2", form.Text)
        Dim picture = CType(form.Controls("PictureBox1"), PictureBox)
        Assert.Equal(New Drawing.Size(178, 50), picture.Image.Size)
        ' A form with no icon of its own shows the shared default one.
        Using plain As New Form()
            Assert.NotSame(plain.Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub Lookup_KeyGivesItsExactValue()
        Click("10")
        Assert.Equal("1024", Result.Text)
        Click("100")
        Assert.Equal("1267650600228229401496703205376", Result.Text)
    End Sub

    <Fact>
    Public Sub Lookup_TextThatIsNotAKeyLeavesTheEarlierResult()
        Click("3")
        For Each typed In {"05", ""}
            Click(typed)
            Assert.Equal("8", Result.Text)
        Next
    End Sub

    <Fact>
    Public Sub OverTheLimit_ShowsTheMessageAndKeepsTheEarlierResult()
        Click("154")
        Assert.True(Click("155"))
        Assert.Equal("22835963083295358096932575511191922182123945984", Result.Text)
        Assert.False(Click("abc"))
    End Sub
End Class
