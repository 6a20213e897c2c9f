''' <summary>
''' xUnit tests that show frmHello, check that its caption and lblHello label report version 2.0.0,
''' and check that clicking btnClose ends with the form disposed.
''' </summary>
Public Class FrmHelloTests

    <Fact>
    Public Sub StartShowsTheVersion2Texts()
        Using form As New frmHello()
            form.Show()
            Assert.Equal("Hello World V 2.0.0", form.Text)
            Assert.Equal("Hello World!  Version 2.0.0", form.Controls("lblHello").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim form As New frmHello()
        form.Show()
        CType(form.Controls("btnClose"), Button).PerformClick()
        ' Closing a form opened with Show disposes it, so this test needs no Using block.
        Assert.True(form.IsDisposed)
    End Sub

End Class
