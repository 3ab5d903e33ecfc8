Option Strict Off
Option Explicit On


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent runs, so nothing may touch
    ''' a control before that call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Only dispose the managed container on an explicit Dispose; during finalization the
        ' objects it holds may already have been finalized.
        If Disposing Then
            ' The container stays Nothing when the designer added no components that need it, so
            ' the check is required.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call always runs, and runs last, so the form's own handle and child controls
        ' are released after the container.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
#End Region
End Class
