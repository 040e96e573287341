' Declares the fields behind a Windows Forms window: its child controls, a background worker, a
' native sleep routine and a few form-level values. The controls are WithEvents fields, so handler
' methods of the class can bind to them through Handles clauses. The remaining fields start as
' Nothing and are private to the form.
Imports System.Threading
Imports IWshRuntimeLibrary
Imports System.ComponentModel
Imports System.Net
Imports System.Data
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new control to this field, or to any sibling field,
    ''' detaches the Handles-bound handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents mattyg As System.Windows.Forms.CheckBox
    Friend WithEvents WelsaZaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAppRead As System.Windows.Forms.Button
    Friend WithEvents txtResults As System.Windows.Forms.RichTextBox
    Friend WithEvents LaunchPBDrive As System.Windows.Forms.Button
    Friend WithEvents DisplayEventLog As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAllBarsApks As System.Windows.Forms.LinkLabel
    Friend WithEvents Croatian As System.Windows.Forms.CheckBox
    Friend WithEvents PDFToGo As System.Windows.Forms.CheckBox
    Friend WithEvents Latin As System.Windows.Forms.CheckBox
    Friend WithEvents CreateShortcut As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents WWYLTD As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents OTAOS As System.Windows.Forms.TextBox
    Friend WithEvents OTADevice As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents OpenOTAFolder As System.Windows.Forms.CheckBox
    Friend WithEvents FilesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PBBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents HideInfoBox As System.Windows.Forms.LinkLabel
    Friend WithEvents Emoji As System.Windows.Forms.CheckBox
    Friend WithEvents BBMMusic As System.Windows.Forms.CheckBox
    Friend WithEvents Wikitude As System.Windows.Forms.CheckBox
    Friend WithEvents DeviceAnalyzer As System.Windows.Forms.CheckBox
    Friend WithEvents Plans As System.Windows.Forms.CheckBox
    Friend WithEvents TMONameID As System.Windows.Forms.CheckBox
    Friend WithEvents VZWNameID As System.Windows.Forms.CheckBox
    Friend WithEvents OpenSourceBB As System.Windows.Forms.CheckBox
    Friend WithEvents BerryReview As System.Windows.Forms.CheckBox
    Friend WithEvents DeleteVendor As System.Windows.Forms.Button
    ''' <summary>
    ''' Its DoWork handler runs on a thread-pool thread, so work done there must not touch the
    ''' form's controls directly.
    ''' </summary>
    Friend WithEvents CheckForUpdates As System.ComponentModel.BackgroundWorker
    Friend WithEvents MobileConf As System.Windows.Forms.CheckBox

#Region "Shrink BAR"

    ''' <summary>
    ''' Blocks the calling thread for the given number of milliseconds. If it is called on the UI
    ''' thread, the window stops repainting and responding until it returns.
    ''' </summary>
    Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)

    Private m_DataSet As DataSet


#End Region

#Region "Global Variables"
    Dim filelist As String
    Dim PlayBookInfo As String
    ''' <summary>
    ''' This is a plain Dim without WithEvents, so no Handles clause can attach to this box's
    ''' events.
    ''' </summary>
    Dim OTADeviceNumberBox As NumberOnlyTextbox
    Dim Results As String
#End Region

End Class
