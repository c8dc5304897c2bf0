' Windows Forms form class whose constructor builds the control tree and whose Dispose override
' releases the designer's component container before handing off to the base form. The WithEvents
' fields hold the controls: numbered item-row boxes for quantity, unit value and total value;
' boxes for the INSS, CSLL, IR, COFINS and PIS rates and values; boxes for totals, deductions and
' retentions; and a print button. Private fields keep per-instance state next to the controls: a
' HabilitaMenu object, an RPS object, a flag, two integer counters and an operation string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEmissaoRPS
#Region " Windows Form Designer generated code "

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because every WithEvents
    ''' field below stays Nothing until it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so managed components are released
        ' only then; on a finalizer pass only the base cleanup runs.
        If disposing Then
            ' components can be Nothing when the form has no container-managed components, and
            ' this check keeps Dispose from throwing in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call sits outside both Ifs, so the underlying form and its handle are released
        ' whatever value disposing has.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other parts of this partial class attach to the
    ''' control, and assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtQde11 As System.Windows.Forms.TextBox
    Friend WithEvents txtQde10 As System.Windows.Forms.TextBox
    Friend WithEvents txtQde20 As System.Windows.Forms.TextBox
    Friend WithEvents txtQde19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit and total boxes exist for rows 11 to 20 in this part, but quantity boxes exist only for
    ''' rows 10, 11, 19 and 20.
    ''' </summary>
    Friend WithEvents txtValorTot20 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot19 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot18 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot17 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot16 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot15 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot14 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot13 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot12 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorTot11 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit20 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit19 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit18 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit17 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit16 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit15 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit14 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit13 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit12 As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnit11 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Msk_Emissao As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CmbAliquota As System.Windows.Forms.ComboBox
    Friend WithEvents TxtTotServico As System.Windows.Forms.TextBox
    Friend WithEvents txtDesconto As System.Windows.Forms.TextBox
    Friend WithEvents CmbRetido As System.Windows.Forms.ComboBox
    Friend WithEvents txtVlrIssqn As System.Windows.Forms.TextBox
    Friend WithEvents txtDeducao As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseCalc As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrLqd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_QdeRPSArz As System.Windows.Forms.Label
    Friend WithEvents txtAlqINSS As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqCSLL As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqIR As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqCOFINS As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqPIS As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVlrCSLL As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrIR As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrINSS As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrCOFINS As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrPIS As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVlrOtrRtn As System.Windows.Forms.TextBox
    Friend WithEvents txtDesOtrRtn As System.Windows.Forms.TextBox
    Friend WithEvents txtBCRet As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents mskTlfTmd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbTipRec As System.Windows.Forms.ComboBox
    Friend WithEvents txtRetencoes As System.Windows.Forms.TextBox
#End Region


#Region " Objetos "

    'Menu
    Private Menu As New HabilitaMenu
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Private FlgCan As Boolean

    'CodAtivididade do Contribuinte
    Private viAtividadeContribuinte As Integer
    ''' <summary>
    ''' The field shares its type's name, so inside this class RPS means this instance, and a new
    ''' one is created for each form instance.
    ''' </summary>
    Private RPS As New RPS
#End Region


#Region " Variáveis "

    ''' <summary>
    ''' The field starts at 0 and keeps its value for the life of the form instance.
    ''' </summary>
    Private viQdeRpsArz As Integer
    Private viNumRPS As Integer
#End Region


#Region " Declarações de Constantes "

    ''' <summary>
    ''' A String field starts as Nothing until it is assigned.
    ''' </summary>
    Private operacao As String

#End Region

End Class
