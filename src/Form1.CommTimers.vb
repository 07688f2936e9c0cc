Option Strict On

Imports System.Timers


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private a As UInteger

    '/// <summary>
    '/// Collects data on each timer tick unless a transfer is already in progress.
    '/// </summary>
    '/// <param name="source"></param>
    '/// <param name="e"></param>
    Private Sub OnDataCollect(ByVal source As Object, ByVal e As ElapsedEventArgs)
        Try
            ' A tick that arrives while a transfer is running is dropped, not queued, so polls
            ' never overlap on the bus.
            If Not (transferInProgress) Then
                communication(mods)
            End If
        Catch ex As Exception
            DisplayException(Name, ex)
            Throw
        End Try
    End Sub


    '/// <summary>
    '/// The OnReadTimeout method is called if the entire report is not received
    '/// within the programmed timeout. It runs on a separate thread, so controls
    '/// on the main form are updated through marshaling.
    '/// </summary>
    '/// <param name="source"></param>
    '/// <param name="e"></param>
    '/// <remarks>Use marshaling to update controls on the main form.</remarks>
    Private Sub OnReadTimeout(ByVal source As Object, ByVal e As ElapsedEventArgs)
        MyMarshalToForm("AddItemToListBox", "The attempt to read a report timed out.")
        CloseCommunications()
        ' Stopping the timer keeps it from firing again for the same read.
        tmrReadTimeout.Stop()
        MyMarshalToForm("EnableCmdOnce", "")
        MyMarshalToForm("ScrollToBottomOfListBox", "")
    End Sub
End Class
