<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Konfiguration
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, not during finalization,
            ' when other managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Sensor7 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor6 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonNone As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUSB As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Sensor8 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor7 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor6 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor5 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor4 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor3 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor2 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor1 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor16 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor15 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor14 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor13 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor12 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor11 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor10 As System.Windows.Forms.Button
    Friend WithEvents Button_Sensor9 As System.Windows.Forms.Button
    Friend WithEvents Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts False and records whether the port was opened by this form.
    ''' </summary>
    Private comOpen As Boolean = False

    ''' <summary>
    ''' Every packet to the controller starts with this single character, and the controller frames
    ''' packets by this start and the end sequence below.
    ''' </summary>
    Dim StartPackage As String = "U"                    'Start-Package zur Kommunikation mit µC
    ''' <summary>
    ''' On Windows vbNewLine is a carriage return followed by a line feed, so each packet ends with
    ''' two characters.
    ''' </summary>
    Dim EndPackage As String = vbNewLine                'Ende-Package der Kommunikation mit µC

    Dim FirmwareVer As Integer                      'Enthält Firmware Versionsnummer
    Dim FirmwareRev As Integer                      'Enthält Firmware Revisionsnummer
    Dim SensorNum As Integer                        'Enthält Anzahl der Sensoren

    ''' <summary>
    ''' The upper bound is 16, so the array has 17 elements (indices 0 to 16), enough for 16 sensors
    ''' counted from either 0 or 1.
    ''' </summary>
    Dim Schwellwert(16) As Integer                  'Enthält die maximal 16 untereinander abweichenden Schwellwerte
    ''' <summary>
    ''' Same bound as Schwellwert: 17 elements, indices 0 to 16, so both arrays can be indexed with
    ''' the same sensor number.
    ''' </summary>
    Dim SensorAktiv(16) As Boolean                  'Gibt an welche Sensoren Aktiv sind

    ''' <summary>
    ''' Starts False before any reply from the controller has been received.
    ''' </summary>
    Private Acknowledge As Boolean = False

    'Adressen der Variablen im Flash/EEPROM des µC
    Const FirmwareVer_ADDR As Integer = 0           'Firmware Version
    Const FirmwareRev_ADDR As Integer = 1           'Firmware Revision
    ''' <summary>
    ''' Each keyboard mode has its own address instead of one shared mode value, so USB, PS/2 and
    ''' matrix are written as separate entries.
    ''' </summary>
    Const USB_ADDR As Integer = 2                   'TastaturModus: USB
    Const PS2_ADDR As Integer = 3                   'TastaturModus: PS/2 
    Const MATRIX_ADDR As Integer = 4                'TastaturModus: Matrix
    Const ColNum_ADDR As Integer = 5                'Spaltenanzahl
    Const RowNum_ADDR As Integer = 6                'Reihenanzahl
    Const SensorAktiv_ADDR As Integer = 7           'Sensor Aktiv-Bit
    ''' <summary>
    ''' This table begins 16 above SensorAktiv_ADDR (7 + 16 = 23), leaving one address for each of
    ''' 16 sensors at 7 to 22; moving either constant shifts every later entry.
    ''' </summary>
    Const ColSensorTable_ADDR As Integer = 23       'Speicherbereich für die Spalten
    ''' <summary>
    ''' This table begins 16 above ColSensorTable_ADDR (23 + 16 = 39), so the column table spans 23
    ''' to 38 and the row table starts at 39.
    ''' </summary>
    Const RowSensorTable_ADDR As Integer = 39       'Speicherbereich für die Reihen

    Const Offset As Integer = 3                     'Versatz, da verwendetes Pair-Format mit [Adresse/Wert]

    ''' <summary>
    ''' InitializeComponent must run before any control or the serial port is used, because it
    ''' creates them all.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
