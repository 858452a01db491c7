' Holds the designer-side fields of a Windows Forms window for vibration analysis, marked with the
' DesignerGenerated attribute. It has text boxes for inputs such as ball and blade counts,
' calibration, run time and low and high frequency limits. It also has PlotLab scopes,
' InstrumentLab segment gauges, and SignalLab components such as band-pass filters, power spectra
' and averagers. It adds three public calibration values and two user32 imports for reading the
' active window's bounds.
Imports System.Drawing.Printing
Imports System.Drawing.Color
Imports Mitov.PlotLab
Imports Mitov.SignalLab
Imports Mitov.InstrumentLab
Imports Mitov.AudioLab
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets any method with a Handles clause naming the field receive
    ''' that control's events, and assigning a new object to the field moves those handlers to it
    ''' automatically.
    ''' </summary>
    Friend WithEvents Label34 As Label
    Friend WithEvents NumBalls As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents TurbineBlades As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents CompBlades As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents MechLoose As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents RotorBalance As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents TurbineBladepass As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents CompBladepass As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TabPage5 As TabPage
    ''' <summary>
    ''' The PlotLab scopes, SignalLab processing components and InstrumentLab gauges below are also
    ''' WithEvents fields, so their events can be handled the same way as those of the standard
    ''' controls.
    ''' </summary>
    Friend WithEvents RawTurb As Mitov.PlotLab.Scope
    Friend WithEvents RawComp As Mitov.PlotLab.Scope
    Friend WithEvents ApplyRealConst5 As Mitov.SignalLab.ApplyRealConst
    Friend WithEvents ApplyRealConst6 As Mitov.SignalLab.ApplyRealConst
    Friend WithEvents Label46 As Label
    Friend WithEvents Raw_Cal As TextBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Turb_Response As Mitov.PlotLab.Scope
    Friend WithEvents Comp_Response As Mitov.PlotLab.Scope
    Friend WithEvents GenericReal1 As Mitov.SignalLab.GenericReal
    Friend WithEvents Label47 As Label
    Friend WithEvents SegmentGauge3 As Mitov.InstrumentLab.SegmentGauge
    Friend WithEvents GenericRealValue1 As Mitov.SignalLab.GenericRealValue
    Friend WithEvents PowerSpectrum1 As Mitov.SignalLab.PowerSpectrum
    Friend WithEvents AverageValue3 As Mitov.SignalLab.AverageValue
    Friend WithEvents GenericRealValue2 As Mitov.SignalLab.GenericRealValue
    Friend WithEvents AverageValue4 As Mitov.SignalLab.AverageValue
    Friend WithEvents Label48 As Label
    Friend WithEvents SegmentGauge4 As Mitov.InstrumentLab.SegmentGauge
    Friend WithEvents GenericReal2 As Mitov.SignalLab.GenericReal
    Friend WithEvents GenericRealValue3 As Mitov.SignalLab.GenericRealValue
    Friend WithEvents GenericRealValue4 As Mitov.SignalLab.GenericRealValue
    Friend WithEvents AverageValue5 As Mitov.SignalLab.AverageValue
    Friend WithEvents AverageValue6 As Mitov.SignalLab.AverageValue
    Friend WithEvents PowerSpectrum2 As Mitov.SignalLab.PowerSpectrum
    Friend WithEvents Clear_Button As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents RunTime As TextBox
    Friend WithEvents BandPass1 As Mitov.SignalLab.BandPass
    Friend WithEvents BandPass2 As Mitov.SignalLab.BandPass
    Friend WithEvents LabelF As Label
    Friend WithEvents FreqLow As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents FreqHigh As TextBox
    ''' <summary>
    ''' These are public, so other forms or classes can read or assign them directly. As Double
    ''' fields they start at 0 until code sets them.
    ''' </summary>
    Public FFT_Calibration As Double
    Public RMS_Calibration As Double
    Public RAW_Calibration As Double

    ''' <summary>
    ''' Returns the handle of the active window attached to the calling thread's message queue, or
    ''' IntPtr.Zero when there is none.
    ''' </summary>
    Private Declare Function GetActiveWindow Lib "user32" () As IntPtr

    ''' <summary>
    ''' Fills lpRect by reference with the window's bounding rectangle in screen coordinates and
    ''' returns nonzero on success, zero on failure. RECT must match the Win32 layout of four 32-bit
    ''' values: left, top, right, bottom.
    ''' </summary>
    Private Declare Function GetWindowRect Lib "user32" (ByVal hwnd As IntPtr, ByRef lpRect As RECT) As Integer

End Class
