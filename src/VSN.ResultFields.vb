Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class VSN
    Inherits System.Windows.Forms.UserControl

#Region "   Объявления переменных"

    ''' <summary>
    ''' Protected members are visible only to this class and its subclasses, while Friend members
    ''' are visible to all code in the same assembly. Changing a Friend field to Protected can break
    ''' callers elsewhere in the assembly.
    ''' </summary>
    Protected WithEvents Label189 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods of VSN or a subclass attach to these controls' events with a Handles
    ''' clause; assigning a different control to the field moves those handlers to the new control,
    ''' and assigning Nothing detaches them.
    ''' </summary>
    Protected WithEvents X_AAA As System.Windows.Forms.Label
    ''' <summary>
    ''' The text boxes form sets by prefix and letter suffix: X_s_ has A to C, while X_v_ and X_din_
    ''' each have A to D; the declaration order is mixed, so locate a member by its name rather than
    ''' by its position in this list.
    ''' </summary>
    Protected WithEvents X_s_A As System.Windows.Forms.TextBox
    Protected WithEvents Label200 As System.Windows.Forms.Label
    Protected WithEvents X_v_B As System.Windows.Forms.TextBox
    Protected WithEvents Label202 As System.Windows.Forms.Label
    Protected WithEvents X_DDD As System.Windows.Forms.Label
    Protected WithEvents X_din_A As System.Windows.Forms.TextBox
    Protected WithEvents X_BBB As System.Windows.Forms.Label
    Protected WithEvents X_din_C As System.Windows.Forms.TextBox
    Protected WithEvents X_din_D As System.Windows.Forms.TextBox
    Protected WithEvents X_s_C As System.Windows.Forms.TextBox
    Protected WithEvents X_din_B As System.Windows.Forms.TextBox
    Protected WithEvents X_v_A As System.Windows.Forms.TextBox
    Protected WithEvents X_s_B As System.Windows.Forms.TextBox
    Protected WithEvents X_v_D As System.Windows.Forms.TextBox
    Protected WithEvents X_v_C As System.Windows.Forms.TextBox
    Protected WithEvents Label203 As System.Windows.Forms.Label
    Protected WithEvents Label197 As System.Windows.Forms.Label
    Protected WithEvents Label199 As System.Windows.Forms.Label
    Protected WithEvents Label198 As System.Windows.Forms.Label
    ''' <summary>
    ''' The X_kms_ and X_mes_ boxes each come in N and V variants carrying the suffixes AB, AC and
    ''' AD, giving twelve boxes in all; code touching one variant usually has three matching
    ''' siblings.
    ''' </summary>
    Protected WithEvents X_kms_N_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_N_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_N_AD As System.Windows.Forms.TextBox
    Protected WithEvents Label214 As System.Windows.Forms.Label
    Protected WithEvents Label215 As System.Windows.Forms.Label
    Protected WithEvents Label216 As System.Windows.Forms.Label
    Protected WithEvents X_mes_N_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_N_AD As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_N_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_V_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_V_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_V_AD As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_V_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_V_AD As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_V_AB As System.Windows.Forms.TextBox
    Protected WithEvents Label217 As System.Windows.Forms.Label
    Protected WithEvents Label218 As System.Windows.Forms.Label
    Protected WithEvents Label219 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every field here it has no initializer, so it holds Nothing until a control is
    ''' assigned, and reading its properties before then throws NullReferenceException.
    ''' </summary>
    Protected WithEvents Label78 As System.Windows.Forms.Label
#End Region

End Class
