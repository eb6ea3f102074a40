' Partial designer half of the Timbang form, holding its disposal logic, control declarations and
' the shared fields that the form's other code works through. The MySQL connection, command and
' reader, the SSH client and forwarded port, the camera file paths and the WMI objects are all
' form-level fields, so every handler in the class sees the same instances. The WMI service is
' bound and queried in field initializers, which run on each construction before
' InitializeComponent.
Imports SyriRia.helper
Imports MySql.Data.MySqlClient
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Management
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Timbang
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form is disposed even if disposing the component
        ' container throws.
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

    Friend WithEvents CounterLabel1 As System.Windows.Forms.Label
    Friend WithEvents FreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SlipLabel1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents mutasiComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Mutasi_headerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mutasi_headerTableAdapter As SyriRia.syririaDataSetTableAdapters.mutasi_headerTableAdapter
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Transaction_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pecah_slip2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents freight_id_val As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These database fields are shared across methods, so the query text, command and reader
    ''' persist between calls rather than being local to one routine.
    ''' </summary>
    Dim qry As String
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    Dim noSuratTugas As String
    Dim slipmax As String
    Dim slipcode As String
    ''' <summary>
    ''' These defaults of False and zero hold until other form code assigns real values.
    ''' </summary>
    Dim useSuratTugas As Boolean = False
    Dim stockpileContractId As Integer = 0
    Dim vendorId As Integer = 0
    Dim id_opt As Integer = 0
    Dim shrink As Integer
    Dim syncStatus As Integer
    Dim truckStatus As Integer = 0
    Dim counttruck As Integer = 0
    Dim myport As Array
    Private d As SetReceivedText
    Private q As Queue
    Public splitt As String = "+"

    '###SERIAL PORT OVER SSH
    Dim connectionInfo As Renci.SshNet.PasswordConnectionInfo
    ''' <summary>
    ''' The client opens the SSH session, and the forwarded port exposes a local endpoint that
    ''' tunnels traffic through that session.
    ''' </summary>
    Dim client As Renci.SshNet.SshClient
    Dim portfw As Renci.SshNet.ForwardedPortLocal

    Dim laborId As Integer
    Dim handlingCostId As Integer
    Dim cekst As Integer
    Dim freightId As Integer
    Dim vehicleId As Integer
    Dim mutasiId As Integer
    Dim cekstbongkar As Integer
    Dim cekvh As Integer
    Dim cekstat As Integer
    Dim noantrian As Integer
    Dim contractType As String
    Public stockpileId As Integer
    Public slipcount As Integer
    Dim conectec As Boolean = False
    Dim driver As String

    'add for camera
    Dim path_pic_file_nas As String
    Dim path_pic_file_local As String
    Dim path_pic_truck_file_local As String

    'untuk check os
    Dim objWMIService As Object = GetObject("winmgmts:\\.\root\cimv2")
    Dim colItems As Object = objWMIService.ExecQuery("Select Manufacturer from Win32_PnPSignedDriver")
    Dim cs As ManagementObjectSearcher

    ''' <summary>
    ''' Field initializers, including the WMI query, have already run when InitializeComponent is
    ''' called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
