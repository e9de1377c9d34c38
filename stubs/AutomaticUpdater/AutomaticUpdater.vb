' Stand-in for wyDay.Controls.AutomaticUpdater, the automatic update control that the main form
' hosts. The real control asks an update service, which can't be had here; this one holds the
' settings the form gives it and finds no update.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace wyDay.Controls

    Public Class AutomaticUpdater
        Inherits Control
        Implements ISupportInitialize

        Public Property ContainerForm As Form
        Public Property DaysBetweenChecks As Integer
        Public Property GUID As String
        Public Property WaitBeforeCheckSecs As Integer
        Public Property wyUpdateCommandline As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' No update service is reached, so no update is found: returns False.
        ''' </summary>
        Public Function ForceCheckForUpdate() As Boolean
            Return False
        End Function
    End Class

End Namespace
