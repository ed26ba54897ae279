' A Windows Forms window whose controls are declared WithEvents so that event handlers can attach
' to them with Handles clauses. Its constructor builds the full paths of the files that sit beside
' the program, and only then creates the controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBrewCalc
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtExtractIBUsWanted As TextBox
    Friend WithEvents txtExtractHoppedAmountWort As TextBox
    Friend WithEvents TxtHopExtractConc As TextBox
    Friend WithEvents GroupBox78 As GroupBox
    Friend WithEvents GroupBox79 As GroupBox
    Friend WithEvents GroupBox80 As GroupBox
    Friend WithEvents GroupBox81 As GroupBox
    Friend WithEvents txtHopExtractNeeded As TextBox
    Friend WithEvents btHopExtract As Button
    Friend WithEvents GroupBox82 As GroupBox
    Friend WithEvents picRA As PictureBox
    Friend WithEvents txtHårdhed_added As TextBox
    Friend WithEvents txtHårdhed_basewater As TextBox
    Friend WithEvents txtHårdhed_mash As TextBox
    Friend WithEvents GroupBox83 As GroupBox
    Friend WithEvents GroupBox85 As GroupBox
    Friend WithEvents GroupBox84 As GroupBox
    Friend WithEvents picEBC As PictureBox
    Friend WithEvents chkOnTop As CheckBox

    ''' <summary>
    ''' The settings, kettle, EBC and About files sit beside the program. The paths are set before
    ''' InitializeComponent, because setting txtNedstik there already reads the kettle file.
    ''' </summary>
    Public Sub New()
        ' BaseDirectory normally ends with a separator, and TrimEnd strips it, so IniFilePath
        ' holds the bare folder name. Path.Combine adds the separator back when the file names are
        ' joined.
        IniFilePath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        ' Building a path does not check the disk, so a missing file only shows up when something
        ' reads it.
        IniFile = IO.Path.Combine(IniFilePath, "Brewfriend.ini")
        KettlePath = IO.Path.Combine(IniFilePath, "Kettle.txt")
        AboutPath = IO.Path.Combine(IniFilePath, "About.htm")
        EBCcalculatorPath = IO.Path.Combine(IniFilePath, "EBCcalculator.txt")
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' These are instance fields, so they are still unset while field initializers run and become
    ''' valid at the top of New.
    ''' </summary>
    Dim IniFilePath As String
    Dim KettlePath As String
    Dim AboutPath As String
    Dim IniFile As String
    Dim EBCcalculatorPath As String
    Dim Info As String

End Class
