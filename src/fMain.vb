' Declares the main form's designer-side fields and controls, fixes the executable's folder path
' and creates two empty image lists at construction, and disposes the designer component container
' on shutdown.
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Evaluated once when the form is constructed, so it holds the folder containing the running
    ''' executable rather than the working directory.
    ''' </summary>
    Friend CurrPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
    Friend imageListSmall As ImageList = New ImageList()
    Friend imageListLarge As ImageList = New ImageList()
    Friend fileicon As Icon
    Friend ximg As Integer
    Friend accepted As Boolean = False
    Friend restore As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form dispose even if disposing the container throws.
        Try
            ' The container is released only when disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
