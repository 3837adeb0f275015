<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VSN
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents X_G_A As System.Windows.Forms.TextBox
    Friend WithEvents X_G_B As System.Windows.Forms.TextBox
    Friend WithEvents X_G_C As System.Windows.Forms.TextBox
    Friend WithEvents X_podb_A As System.Windows.Forms.Button
    Friend WithEvents X_G_D As System.Windows.Forms.TextBox
    Friend WithEvents X_podb_C As System.Windows.Forms.Button
    Friend WithEvents X_podb_B As System.Windows.Forms.Button
    Friend WithEvents X_podb_D As System.Windows.Forms.Button
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents X_t As System.Windows.Forms.TextBox
    Friend WithEvents X_vmax As System.Windows.Forms.TextBox
    Friend WithEvents X_ras_N_AC As System.Windows.Forms.Button
    Friend WithEvents X_ras_N_AD As System.Windows.Forms.Button
    Friend WithEvents X_ras_V_AD As System.Windows.Forms.Button
    Friend WithEvents X_ras_V_AB As System.Windows.Forms.Button
    Friend WithEvents X_ras_V_AC As System.Windows.Forms.Button
    Friend WithEvents Podgot8 As System.Windows.Forms.Button
    Friend WithEvents Strelki As System.Windows.Forms.ImageList
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LOPIS As System.Windows.Forms.Label
    Friend WithEvents spisok As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Dim find_sidea As Short = 0
    ''' <summary>
    ''' The field initializer runs before the constructor body, so this instance exists before
    ''' InitializeComponent. Each control instance gets its own copy.
    ''' </summary>
    Dim vdhvd As New FVV

#Region " ПЕРЕМЕННЫЕ УКПТЯ И ОБЩИЕ "

#Region " основные переменные "
    ''' <summary>
    ''' This starts False, so sizes count as different until the program sets it.
    ''' </summary>
    Dim B_ravno_A As Boolean = False
    '1 - В = А или Г = прямоугольному
    '0 - В <> А
    'В программе проставляется автоматически для визуальной индикации размеров!
    Dim r_dann8 As String 'номер расчета из табл. БД "Dannie"
#End Region

#Region " Пределы изменения диаметра "
    ''' <summary>
    ''' All four limits start at 0, so a limit means nothing until it has been assigned.
    ''' </summary>
    Dim min_fp, max_fp, min_fo, max_fo As Decimal
#End Region

#Region " ФОРМА ОГРАЖДЕНИЯ "
    ''' <summary>
    ''' Byte fields start at 0 and hold only 0 to 255. Assigning a wider integer outside that range
    ''' raises OverflowException while integer overflow checks are on.
    ''' </summary>
    Dim f_vs_pr As Byte 'формой огражд. в цеху
    Dim f_vs_ot As Byte 'формой огражд. (учас) на улице
    Dim f_na_pr As Byte 'номером форм огражд. в цеху
    Dim f_na_ot As Byte 'номером форм огражд. на улице
#End Region

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs even if disposing the component list
        ' throws, so the control's window handle is always released.
        Try
            ' The component list is touched only when disposing is True. On the finalizer path
            ' (False), other managed objects may already be finalized. components stays Nothing
            ' when the designer added nothing that needs disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last on both paths, after the owned components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
