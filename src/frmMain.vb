''' <summary>
''' Main window that runs the application and opens each scenario form as a blocking modal dialog;
''' closing it ends the message loop started in Main.
''' </summary>
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Application Entry Point "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on its UI thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmMain)

    End Sub

#End Region

#Region " Form Level Event Handlers "

    Private Sub btnScenario1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScenario1.Click
        Dim objForm As New frmScenario1

        objForm.ShowDialog()
        ' A form closed after ShowDialog is only hidden, not disposed, so it is released here once
        ' the dialog returns.
        objForm.Dispose()

    End Sub

    Private Sub btnScenario2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScenario2.Click
        Dim objForm As New frmScenario2

        objForm.ShowDialog()
        objForm.Dispose()

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()

    End Sub

#End Region

End Class
