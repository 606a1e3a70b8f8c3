Option Strict On

Imports Microsoft.Win32
Imports System.IO.MemoryMappedFiles
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers in the other part of this class attach through Handles clauses.
    ''' Assigning a new instance to one of these fields moves those handlers to it, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Private WithEvents pictureBox2 As PictureBox
    Private WithEvents label2 As Label
    Private WithEvents label1 As Label
    Private WithEvents panel1 As Panel
    Private WithEvents pnlNav As Panel
    Private WithEvents btnFUNC As Button
    Private WithEvents btnINFO As Button
    Private WithEvents panel2 As Panel
    Private WithEvents panel3 As Panel
    Private WithEvents lbltitle As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Private WithEvents pnlINFO As Panel
    Private WithEvents panel6 As Panel
    Private WithEvents PictureBox4 As PictureBox
    Private WithEvents panel7 As Panel
    Private WithEvents TWlink As LinkLabel
    Private WithEvents label46 As Label
    Private WithEvents label45 As Label
    Private WithEvents label44 As Label
    Private WithEvents label43 As Label
    Private WithEvents label49 As Label
    Private WithEvents label31 As Label
    Private WithEvents label30 As Label
    Private WithEvents panel9 As Panel
    ''' <summary>
    ''' This field and label47 are Public, unlike most here, so code outside this form can read or
    ''' change them.
    ''' </summary>
    Public WithEvents label50 As Label
    Private WithEvents label48 As Label
    Public WithEvents label47 As Label
    Private WithEvents label32 As Label
    Private WithEvents label16 As Label
    Friend WithEvents pnlFUNC As Panel
    Private WithEvents Label19 As Label
    Private WithEvents label22 As Label
    Private WithEvents label21 As Label
    Private WithEvents label34 As Label
    Private WithEvents label18 As Label
    Private WithEvents label17 As Label
    Private WithEvents label39 As Label
    Private WithEvents Label4 As Label
    Private WithEvents label15 As Label
    Private WithEvents label14 As Label
    Private WithEvents Label33 As Label
    Private WithEvents label36 As Label
    Private WithEvents label13 As Label
    Private WithEvents Label9 As Label
    Private WithEvents label12 As Label
    Private WithEvents label11 As Label
    Private WithEvents label10 As Label
    Private WithEvents label8 As Label
    Private WithEvents label7 As Label
    Private WithEvents label6 As Label
    Private WithEvents label5 As Label
    Private WithEvents Label20 As Label
    Private WithEvents label24 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label57 As Label
    Private WithEvents ctrlNUM2 As FlatButton
    Private WithEvents TextBox6 As TextBox
    Private WithEvents TextBox5 As TextBox
    Private WithEvents TextBox4 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so its handler must not touch these controls directly.
    ''' ProgressChanged and RunWorkerCompleted come back on the UI thread when the worker is started
    ''' from it.
    ''' </summary>
    Private WithEvents BGworker As System.ComponentModel.BackgroundWorker
    Private WithEvents ctrlNUM As FlatButton
    Private WithEvents ctrlNUM1 As FlatButton
    Private WithEvents CheckBox1 As CheckBox
    Friend WithEvents Toggle1 As MyToggle
End Class
