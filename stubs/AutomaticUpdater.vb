' Stand-in for wyDay.Controls.AutomaticUpdater, which no package registry serves. It carries the members
' the main window's designer sets. It downloads and installs nothing: ClosingForInstall stays False, and
' its menu item only says that updates are not part of this build.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Global.wyDay.Controls

    Public Class AutomaticUpdater
        Inherits Control
        Implements ISupportInitialize

        Private menuItem As ToolStripMenuItem

        Public Property ContainerForm As Form
        Public Property DaysBetweenChecks As Short
        Public Property GUID As String
        Public Property wyUpdateCommandline As String
        Public Property wyUpdateLocation As String

        Public ReadOnly Property ClosingForInstall As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property ToolStripItem As ToolStripMenuItem
            Get
                Return menuItem
            End Get
            Set(value As ToolStripMenuItem)
                If menuItem IsNot Nothing Then RemoveHandler menuItem.Click, AddressOf CheckForUpdate
                menuItem = value
                If menuItem IsNot Nothing Then AddHandler menuItem.Click, AddressOf CheckForUpdate
            End Set
        End Property

        Private Sub CheckForUpdate(sender As Object, e As EventArgs)
            MessageBox.Show("Automatic updates are not part of this build; nothing was downloaded or installed.", "Check For Updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
