' Runs a BackgroundWorker while this form is open and re-raises the worker's DoWork,
' ProgressChanged and RunWorkerCompleted events as its own, so callers subscribe to the form. The
' worker starts on Load, with the constructor's argument if one was given, and the form closes
' itself once the work completes.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository


Public Class frmProgressWorker

    Private arguments As Object = Nothing
    Public Sub New(ByVal arguments As Object)
        ' This call is required by Windows Form Designer.
        Me.New()

        Me.arguments = arguments
    End Sub

    Public Sub New()
        ' This call is required by Windows Form Designer.
        Me.InitializeComponent()
    End Sub

    Private Sub frmProgressWorker_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If arguments IsNot Nothing Then
            backgroundWorker.RunWorkerAsync(arguments)
        Else
            backgroundWorker.RunWorkerAsync()
        End If
    End Sub

    Public Sub ReportProgress(ByVal percentProgress As Integer, ByVal userState As Object)
        backgroundWorker.ReportProgress(percentProgress, userState)
    End Sub

    Public Event DoWork As DoWorkEventHandler
    Private Sub backgroundWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles backgroundWorker.DoWork
        ' Handlers run on the worker thread, so they must not touch the form's controls directly.
        RaiseEvent DoWork(sender, e)
    End Sub

    Public Event ProgressChanged As ProgressChangedEventHandler
    Private Sub backgroundWorker_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles backgroundWorker.ProgressChanged
        RaiseEvent ProgressChanged(sender, e)
    End Sub

    Public Event RunWorkerCompleted As RunWorkerCompletedEventHandler
    ' Controls the Complete Event.
    Private Sub backgroundWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles backgroundWorker.RunWorkerCompleted
        Try
            ' The Finally block disposes the worker and closes the form even when a subscriber's
            ' handler throws.
            RaiseEvent RunWorkerCompleted(sender, e)
        Finally
            backgroundWorker.Dispose()

            Me.Close()
        End Try
    End Sub

End Class
