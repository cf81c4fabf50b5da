' Designer-side partial of the main window, holding the controls for a vehicle setup:
' NumericUpDown fields for fuel, brake bias, final ratio, force-feedback, engine limiter, springs,
' rod lengths, pressures, packers, wings and toe, plus their labels, a tyre ComboBox and two save
' buttons. The constructor builds the controls through InitializeComponent. Dispose releases the
' components container before the base form cleans up. The other parts of this class share these
' control fields and the ShowNotAvailableSetupsItems flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' components container throws, so window handles and child controls are still released.
        Try
            ' Managed components are released only when disposing is True, meaning Dispose was
            ' called explicitly; on the finalizer path they are skipped. The Nothing check covers
            ' forms whose designer code never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base Form choose between a full cleanup and
            ' a finalizer-only cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields stay Nothing until InitializeComponent assigns them. WithEvents lets other
    ''' parts of this partial class attach handlers with Handles clauses, and those handlers are
    ''' rewired whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents FUEL As System.Windows.Forms.NumericUpDown
    Friend WithEvents FRONT_BIAS As System.Windows.Forms.NumericUpDown
    Friend WithEvents FINAL_RATIO As System.Windows.Forms.NumericUpDown
    Friend WithEvents FF_DAMPER As System.Windows.Forms.NumericUpDown
    Friend WithEvents FF_FEEDBACK As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENGINE_LIMITER As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents SPRING_RATE_RF As System.Windows.Forms.NumericUpDown
    Friend WithEvents SPRING_RATE_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents ROD_LENGTH_HF As System.Windows.Forms.NumericUpDown
    Friend WithEvents ROD_LENGTH_RR As System.Windows.Forms.NumericUpDown
    Friend WithEvents ROD_LENGTH_LR As System.Windows.Forms.NumericUpDown
    Friend WithEvents ROD_LENGTH_RF As System.Windows.Forms.NumericUpDown
    Friend WithEvents ROD_LENGTH_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents PRESSURE_RR As System.Windows.Forms.NumericUpDown
    Friend WithEvents PRESSURE_LR As System.Windows.Forms.NumericUpDown
    Friend WithEvents PRESSURE_RF As System.Windows.Forms.NumericUpDown
    Friend WithEvents PRESSURE_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents PACKER_RANGE_RR As System.Windows.Forms.NumericUpDown
    Friend WithEvents PACKER_RANGE_LR As System.Windows.Forms.NumericUpDown
    Friend WithEvents PACKER_RANGE_RF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents WING_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents WING_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TOE_OUT_RR As System.Windows.Forms.NumericUpDown
    Friend WithEvents TOE_OUT_LR As System.Windows.Forms.NumericUpDown
    Friend WithEvents TOE_OUT_RF As System.Windows.Forms.NumericUpDown
    Friend WithEvents TOE_OUT_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents SPRING_RATE_RR As System.Windows.Forms.NumericUpDown
    Friend WithEvents SPRING_RATE_LR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tyre choice is a ComboBox, so it holds a selected item instead of a numeric range like
    ''' the neighbouring NumericUpDown fields.
    ''' </summary>
    Friend WithEvents TYRES As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The two save buttons are declared here. Their click behaviour comes from Handles clauses
    ''' elsewhere in this class.
    ''' </summary>
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnEnregistrerSous As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes this a Private instance field. Each form starts with it set to
    ''' True.
    ''' </summary>
    Dim ShowNotAvailableSetupsItems As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run before anything touches the control fields, because every
    ''' WithEvents field above is Nothing until that call assigns it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
