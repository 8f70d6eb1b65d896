' Holds the designer-side declarations for a WinForms report card form that reads from an MS
' Project interop object. Most check items are shown as a group of four controls: a points label,
' a checkbox, a value label and a caption label. SPI and CPI get only a value and a caption label.
' Boolean fields all start as True, alongside a captured form bitmap and a status date. The
' constructor builds the controls, and the Dispose override releases the designer container before
' the base form.
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports MSProject = Microsoft.Office.Interop.MSProject

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReportCardForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Groups repeat in the order points, checkbox, value, caption for FNLT, SNLT, MFO, MSO, RLT,
    ''' FT and MM, and later IW and ZCR. The ZCR group names its first label lblZCRF rather than
    ''' following the Points pattern.
    ''' </summary>
    Friend WithEvents lblFNLTPoints As System.Windows.Forms.Label
    Friend WithEvents chkFNLT As System.Windows.Forms.CheckBox
    Friend WithEvents lblFNLTValue As System.Windows.Forms.Label
    Friend WithEvents lblFNLT As System.Windows.Forms.Label
    Friend WithEvents lblSNLTPoints As System.Windows.Forms.Label
    Friend WithEvents chkSNLT As System.Windows.Forms.CheckBox
    Friend WithEvents lblSNLTValue As System.Windows.Forms.Label
    Friend WithEvents lblSNLT As System.Windows.Forms.Label
    Friend WithEvents lblMFOPoints As System.Windows.Forms.Label
    Friend WithEvents chkMFO As System.Windows.Forms.CheckBox
    Friend WithEvents lblMFOValue As System.Windows.Forms.Label
    Friend WithEvents lblMFO As System.Windows.Forms.Label
    Friend WithEvents lblMSOPoints As System.Windows.Forms.Label
    Friend WithEvents chkMSO As System.Windows.Forms.CheckBox
    Friend WithEvents lblMSOValue As System.Windows.Forms.Label
    Friend WithEvents lblMSO As System.Windows.Forms.Label
    Friend WithEvents lblRLTPoints As System.Windows.Forms.Label
    Friend WithEvents chkRLT As System.Windows.Forms.CheckBox
    Friend WithEvents lblRLTValue As System.Windows.Forms.Label
    Friend WithEvents lblRLT As System.Windows.Forms.Label
    Friend WithEvents lblFTPoints As System.Windows.Forms.Label
    Friend WithEvents chkFT As System.Windows.Forms.CheckBox
    Friend WithEvents lblFTValue As System.Windows.Forms.Label
    Friend WithEvents lblFT As System.Windows.Forms.Label
    Friend WithEvents lblMMPoints As System.Windows.Forms.Label
    Friend WithEvents chkMM As System.Windows.Forms.CheckBox
    Friend WithEvents lblMMValue As System.Windows.Forms.Label
    Friend WithEvents lblMM As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' SPI and CPI have no checkbox or points label, so code that walks the four-control groups
    ''' cannot treat them the same way.
    ''' </summary>
    Friend WithEvents lblSPIValue As System.Windows.Forms.Label
    Friend WithEvents lblSPI As System.Windows.Forms.Label
    Friend WithEvents lblCPIValue As System.Windows.Forms.Label
    Friend WithEvents lblCPI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSubProjects As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblIWPoints As System.Windows.Forms.Label
    Friend WithEvents chkIW As System.Windows.Forms.CheckBox
    Friend WithEvents lblIWValue As System.Windows.Forms.Label
    Friend WithEvents lblIW As System.Windows.Forms.Label
    Friend WithEvents lblZCRF As System.Windows.Forms.Label
    Friend WithEvents chkZCR As System.Windows.Forms.CheckBox
    Friend WithEvents lblZCRValue As System.Windows.Forms.Label
    Friend WithEvents lblZCR As System.Windows.Forms.Label
    Friend WithEvents lblPMOWarning As System.Windows.Forms.Label

    ''' <summary>
    ''' It is declared without an initializer, so it is Nothing until something assigns it. Any
    ''' member that reads tasks through it depends on that assignment happening first.
    ''' </summary>
    Private proj As MSProject.Project
    ''' <summary>
    ''' This holds the form image that GetFormImage captures with BitBlt and the print handler draws.
    ''' It is Nothing until something assigns it, so printing before a capture has nothing to draw.
    ''' </summary>
    Private formImage As Bitmap

    ''' <summary>
    ''' Each flag here and below starts as True when the form is created. A flag only becomes False
    ''' if other code of the class clears it.
    ''' </summary>
    Private bStatusDate As Boolean = True 'These variables serve as flags

    'EVM variables
    Private bSPI As Boolean = True 'These variables serve as flags

    'EVM variables
    Private bCPI As Boolean = True 'These variables serve as flags

    'Planning Standards variables
    Private bBasic As Boolean = True
    Private bPlanning As Boolean = True ' These variables serve as Flags
    Private bProgress As Boolean = True
    Private bGrade As Boolean = True
    Private bTemplateID As Boolean = True
    Private bPMOWaiver As Boolean = True
    Private bMeetingTask As Boolean = True
    Private bDetails As Boolean = True
    Private bTWBS As Boolean = True
    Private bHT As Boolean = True

    ''' <summary>
    ''' Date is a value type, so before any assignment this holds Date.MinValue rather than Nothing.
    ''' A comparison against it will not fail, but it will see that minimum value.
    ''' </summary>
    Private ProjectStatusDate As Date

    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls behind the WithEvents
    ''' fields. Assigning those fields is also what binds their Handles clauses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose runs even if disposing the container throws.
        ' That way the form's own window resources are still released.
        Try
            ' disposing is False on the finalizer path, and then managed components are left
            ' alone. components stays Nothing when the designer added no container-owned
            ' components, so the null check is needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
