<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chrono_gr
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents seconde1 As System.Windows.Forms.Label
    Friend WithEvents seconde10 As System.Windows.Forms.Label
    Friend WithEvents minuut1 As System.Windows.Forms.Label
    Friend WithEvents punt2 As System.Windows.Forms.Label
    Friend WithEvents minuut10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tijdsec1 As System.Windows.Forms.Label
    Friend WithEvents tijdsec10 As System.Windows.Forms.Label
    Friend WithEvents tijdmin1 As System.Windows.Forms.Label
    Friend WithEvents punt1 As System.Windows.Forms.Label
    Friend WithEvents tijdmin10 As System.Windows.Forms.Label
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents btStijgend As System.Windows.Forms.Button
    Friend WithEvents btDalend As System.Windows.Forms.Button
    Friend WithEvents btVerder As System.Windows.Forms.Button
    Friend WithEvents btPauze As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
    Friend WithEvents tijd0 As System.Windows.Forms.Label
    Friend WithEvents tTijd As System.Windows.Forms.Timer
    Friend WithEvents tChronoSec1 As System.Windows.Forms.Timer
    Friend WithEvents tChronoSec2 As System.Windows.Forms.Timer
    Friend WithEvents tChronoSec3 As System.Windows.Forms.Timer
    Friend WithEvents tChronoSec4 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents lijstgroep As System.Windows.Forms.Panel
    Friend WithEvents lijst7 As System.Windows.Forms.Label
    Friend WithEvents lijst1 As System.Windows.Forms.Label
    Friend WithEvents lijst3 As System.Windows.Forms.Label
    Friend WithEvents lijst10 As System.Windows.Forms.Label
    Friend WithEvents lijst2 As System.Windows.Forms.Label
    Friend WithEvents lijst9 As System.Windows.Forms.Label
    Friend WithEvents lijst4 As System.Windows.Forms.Label
    Friend WithEvents lijst12 As System.Windows.Forms.Label
    Friend WithEvents lijst5 As System.Windows.Forms.Label
    Friend WithEvents lijst11 As System.Windows.Forms.Label
    Friend WithEvents lijst6 As System.Windows.Forms.Label
    Friend WithEvents lijst8 As System.Windows.Forms.Label
    Friend WithEvents Timer1100 As System.Windows.Forms.Timer
End Class
