Option Strict On
Option Explicit On 
Public Class frmHello
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Shared Sub Main()
        ' Runs until this form closes; closing it ends the program.
        Application.Run(New frmHello)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing this form ends the Application.Run loop in Main, exiting the program.
        Me.Close()
    End Sub
End Class
