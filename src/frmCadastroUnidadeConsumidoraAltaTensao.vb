' Declares the controls of a Windows Forms data-entry form as fields, in a partial class marked as
' designer-generated, so the designer rewrites this part and hand edits here can be lost. The
' fields form four families of twelve text boxes, Dem_p, Dem_f, Ene_p and Ene_f, each numbered 01
' to 12 and mostly paired with a label of the same suffix. Single fields such as Fic, Dic, Descr
' and two check boxes sit beside them. A tab control with four pages is declared with them. The
' private tabela string is the only state here that is not a control.
Imports ADODB
Imports Falcon_Sup

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components that are not controls, following the Windows Forms designer
    ''' pattern, so they can be released together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents, so any code in the same assembly can read or
    ''' replace it by name, and handlers can attach through Handles clauses; assigning a new control
    ''' to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents txtCar_inst As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Check box whose Checked state is the only input in this family, unlike the text boxes around
    ''' it.
    ''' </summary>
    Friend WithEvents chkLiv As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Panel declared beside the tab control; the designer decides which controls it contains.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Tab control whose four pages, TabPage1 to TabPage4, are declared below among the field
    ''' families.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Dem_p family: a text box and a label for each suffix from 01 to 12, declared out of numeric
    ''' order, so code that walks them must build each name from its number rather than rely on
    ''' declaration order.
    ''' </summary>
    Friend WithEvents txtDem_p_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_p_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_09 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_08 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_04 As System.Windows.Forms.Label
    Friend WithEvents lblDem_p_10 As System.Windows.Forms.Label
    Friend WithEvents lblDem_p_05 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_p_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_11 As System.Windows.Forms.Label
    Friend WithEvents lblDem_p_03 As System.Windows.Forms.Label
    Friend WithEvents lblDem_p_01 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_11 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_p_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_p_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_12 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_06 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_02 As System.Windows.Forms.Label
    Friend WithEvents txtDem_p_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_p_07 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Dem_f family, shaped like Dem_p: twelve text boxes and twelve labels, suffixes 01 to 12.
    ''' </summary>
    Friend WithEvents txtDem_f_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_f_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_09 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_08 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_04 As System.Windows.Forms.Label
    Friend WithEvents lblDem_f_10 As System.Windows.Forms.Label
    Friend WithEvents lblDem_f_05 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_f_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_11 As System.Windows.Forms.Label
    Friend WithEvents lblDem_f_03 As System.Windows.Forms.Label
    Friend WithEvents lblDem_f_01 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_11 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_f_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtDem_f_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_12 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_06 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_02 As System.Windows.Forms.Label
    Friend WithEvents txtDem_f_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblDem_f_07 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage3 and TabPage4 are declared together here, apart from TabPage1 and TabPage2, which
    ''' come before their own families.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Ene_p family: twelve text boxes and twelve labels, suffixes 01 to 12, named like the Dem
    ''' families.
    ''' </summary>
    Friend WithEvents txtEne_p_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_p_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_09 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_08 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_04 As System.Windows.Forms.Label
    Friend WithEvents lblEne_p_10 As System.Windows.Forms.Label
    Friend WithEvents lblEne_p_05 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_p_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_11 As System.Windows.Forms.Label
    Friend WithEvents lblEne_p_03 As System.Windows.Forms.Label
    Friend WithEvents lblEne_p_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_11 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_p_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_p_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_06 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_02 As System.Windows.Forms.Label
    Friend WithEvents txtEne_p_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_p_07 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ene_f family: twelve text boxes, suffixes 01 to 12, but only eleven lblEne_f labels, since
    ''' no lblEne_f_06 is declared.
    ''' </summary>
    Friend WithEvents txtEne_f_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_f_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_09 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_08 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_04 As System.Windows.Forms.Label
    Friend WithEvents lblEne_f_10 As System.Windows.Forms.Label
    Friend WithEvents lblEne_f_05 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_f_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_11 As System.Windows.Forms.Label
    Friend WithEvents lblEne_f_03 As System.Windows.Forms.Label
    Friend WithEvents lblEne_f_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_11 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_f_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtEne_f_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_07 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label10 is declared among the Ene_f labels without the family's lbl prefix or suffix, so
    ''' code that finds labels by building the name lblEne_f_ plus a number will not reach it.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_02 As System.Windows.Forms.Label
    Friend WithEvents txtEne_f_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_f_07 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fic and Dic each pair a single label with a single text box, outside the numbered families.
    ''' </summary>
    Friend WithEvents lblFic As System.Windows.Forms.Label
    Friend WithEvents txtFic As System.Windows.Forms.TextBox
    Friend WithEvents lblDic As System.Windows.Forms.Label
    Friend WithEvents txtDic As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second check box of the form, declared next to the free-text description field.
    ''' </summary>
    Friend WithEvents chkSemred As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Description text box, paired with lblDescr on the next line.
    ''' </summary>
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label

#Region "Atributos"
    ''' <summary>
    ''' Private string set to "ucat" when each form instance is constructed; only code inside this
    ''' class can read or change it, and a change affects every use in the class.
    ''' </summary>
    Private tabela As String = "ucat"

#End Region

End Class
