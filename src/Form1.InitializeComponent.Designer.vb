Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtAbr7112Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr71L9Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr7109Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr7106Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr3106Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr3009Wd = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaWdL4 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL6 = New System.Windows.Forms.TextBox()
        Me.txtAbr72L16Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr72L9Wd = New System.Windows.Forms.TextBox()
        Me.txtAbr7116Wd = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL5 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL6 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaWdL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL50 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmWdL75 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaCmFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL4 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL4 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL6 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL6 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVeWvgaEvFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL6 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovvL6 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvFovhL6 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpEvWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL6 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovvL6 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvFovhL6 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpEvWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovvL5 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpCoFovhL5 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL5 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovvL5 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoWdL75 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpCoFovhL5 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe13MpTaFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaWdL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaWdL16 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaWdL50 = New System.Windows.Forms.TextBox()
        Me.txtVe2MpTaWdL25 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL6 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL6 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL75 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL75 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtVe5MpKoFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtAbr3009Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr3009Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr3106Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr3106Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr7109Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr7109Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr7106Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr7106Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr7112Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr7112Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr71L9Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr71L9Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr72L16Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr72L16Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr72L9Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr72L9Fovh = New System.Windows.Forms.TextBox()
        Me.txtAbr7116Fovv = New System.Windows.Forms.TextBox()
        Me.txtAbr7116Fovh = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL6 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvWdL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL6 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL6 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaMvFovhL25 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.lblCalcValue = New System.Windows.Forms.Label()
        Me.txtCalculationValue = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label95 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lbl39 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovvL75 = New System.Windows.Forms.TextBox()
        Me.lbl38 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovhL75 = New System.Windows.Forms.TextBox()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovvL50 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovhL50 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovvL35 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL4 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovhL35 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovvL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL12 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovhL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL25 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovvL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL8 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovhL16 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL35 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvFovvL12 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovhL12 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovvL8 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovhL8 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovvL4 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvFovhL4 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtIvuWvgaEvWdL50 = New System.Windows.Forms.TextBox()
        Me.txtIvuWvgaEvWdL75 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtModuleWidth = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModuleWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtAbr7112Wd
        '
        Me.txtAbr7112Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7112Wd.Enabled = False
        Me.txtAbr7112Wd.Location = New System.Drawing.Point(90, 227)
        Me.txtAbr7112Wd.Name = "txtAbr7112Wd"
        Me.txtAbr7112Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr7112Wd.TabIndex = 74
        Me.txtAbr7112Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr71L9Wd
        '
        Me.txtAbr71L9Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr71L9Wd.Enabled = False
        Me.txtAbr71L9Wd.Location = New System.Drawing.Point(90, 201)
        Me.txtAbr71L9Wd.Name = "txtAbr71L9Wd"
        Me.txtAbr71L9Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr71L9Wd.TabIndex = 73
        Me.txtAbr71L9Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7109Wd
        '
        Me.txtAbr7109Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7109Wd.Enabled = False
        Me.txtAbr7109Wd.Location = New System.Drawing.Point(90, 175)
        Me.txtAbr7109Wd.Name = "txtAbr7109Wd"
        Me.txtAbr7109Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr7109Wd.TabIndex = 72
        Me.txtAbr7109Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7106Wd
        '
        Me.txtAbr7106Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7106Wd.Enabled = False
        Me.txtAbr7106Wd.Location = New System.Drawing.Point(90, 149)
        Me.txtAbr7106Wd.Name = "txtAbr7106Wd"
        Me.txtAbr7106Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr7106Wd.TabIndex = 71
        Me.txtAbr7106Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3106Wd
        '
        Me.txtAbr3106Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3106Wd.Enabled = False
        Me.txtAbr3106Wd.Location = New System.Drawing.Point(90, 97)
        Me.txtAbr3106Wd.Name = "txtAbr3106Wd"
        Me.txtAbr3106Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr3106Wd.TabIndex = 70
        Me.txtAbr3106Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3009Wd
        '
        Me.txtAbr3009Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3009Wd.Enabled = False
        Me.txtAbr3009Wd.Location = New System.Drawing.Point(90, 71)
        Me.txtAbr3009Wd.Name = "txtAbr3009Wd"
        Me.txtAbr3009Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr3009Wd.TabIndex = 64
        Me.txtAbr3009Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL75
        '
        Me.txtVeWvgaWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL75.Enabled = False
        Me.txtVeWvgaWdL75.Location = New System.Drawing.Point(69, 166)
        Me.txtVeWvgaWdL75.Name = "txtVeWvgaWdL75"
        Me.txtVeWvgaWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL75.TabIndex = 127
        Me.txtVeWvgaWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL50
        '
        Me.txtVeWvgaWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL50.Enabled = False
        Me.txtVeWvgaWdL50.Location = New System.Drawing.Point(69, 140)
        Me.txtVeWvgaWdL50.Name = "txtVeWvgaWdL50"
        Me.txtVeWvgaWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL50.TabIndex = 126
        Me.txtVeWvgaWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL25
        '
        Me.txtVeWvgaWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL25.Enabled = False
        Me.txtVeWvgaWdL25.Location = New System.Drawing.Point(69, 114)
        Me.txtVeWvgaWdL25.Name = "txtVeWvgaWdL25"
        Me.txtVeWvgaWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL25.TabIndex = 125
        Me.txtVeWvgaWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL12
        '
        Me.txtVeWvgaWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL12.Enabled = False
        Me.txtVeWvgaWdL12.Location = New System.Drawing.Point(69, 88)
        Me.txtVeWvgaWdL12.Name = "txtVeWvgaWdL12"
        Me.txtVeWvgaWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL12.TabIndex = 124
        Me.txtVeWvgaWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL8
        '
        Me.txtVeWvgaWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL8.Enabled = False
        Me.txtVeWvgaWdL8.Location = New System.Drawing.Point(69, 62)
        Me.txtVeWvgaWdL8.Name = "txtVeWvgaWdL8"
        Me.txtVeWvgaWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL8.TabIndex = 123
        Me.txtVeWvgaWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaWdL4
        '
        Me.txtVeWvgaWdL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaWdL4.Enabled = False
        Me.txtVeWvgaWdL4.Location = New System.Drawing.Point(69, 36)
        Me.txtVeWvgaWdL4.Name = "txtVeWvgaWdL4"
        Me.txtVeWvgaWdL4.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaWdL4.TabIndex = 117
        Me.txtVeWvgaWdL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL35
        '
        Me.txtVe5MpKoWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL35.Enabled = False
        Me.txtVe5MpKoWdL35.Location = New System.Drawing.Point(76, 164)
        Me.txtVe5MpKoWdL35.Name = "txtVe5MpKoWdL35"
        Me.txtVe5MpKoWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL35.TabIndex = 152
        Me.txtVe5MpKoWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL25
        '
        Me.txtVe5MpKoWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL25.Enabled = False
        Me.txtVe5MpKoWdL25.Location = New System.Drawing.Point(76, 138)
        Me.txtVe5MpKoWdL25.Name = "txtVe5MpKoWdL25"
        Me.txtVe5MpKoWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL25.TabIndex = 151
        Me.txtVe5MpKoWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL16
        '
        Me.txtVe5MpKoWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL16.Enabled = False
        Me.txtVe5MpKoWdL16.Location = New System.Drawing.Point(76, 112)
        Me.txtVe5MpKoWdL16.Name = "txtVe5MpKoWdL16"
        Me.txtVe5MpKoWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL16.TabIndex = 150
        Me.txtVe5MpKoWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL12
        '
        Me.txtVe5MpKoWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL12.Enabled = False
        Me.txtVe5MpKoWdL12.Location = New System.Drawing.Point(76, 86)
        Me.txtVe5MpKoWdL12.Name = "txtVe5MpKoWdL12"
        Me.txtVe5MpKoWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL12.TabIndex = 149
        Me.txtVe5MpKoWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL8
        '
        Me.txtVe5MpKoWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL8.Enabled = False
        Me.txtVe5MpKoWdL8.Location = New System.Drawing.Point(76, 60)
        Me.txtVe5MpKoWdL8.Name = "txtVe5MpKoWdL8"
        Me.txtVe5MpKoWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL8.TabIndex = 148
        Me.txtVe5MpKoWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL6
        '
        Me.txtVe5MpKoWdL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL6.Enabled = False
        Me.txtVe5MpKoWdL6.Location = New System.Drawing.Point(76, 34)
        Me.txtVe5MpKoWdL6.Name = "txtVe5MpKoWdL6"
        Me.txtVe5MpKoWdL6.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL6.TabIndex = 142
        Me.txtVe5MpKoWdL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L16Wd
        '
        Me.txtAbr72L16Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L16Wd.Enabled = False
        Me.txtAbr72L16Wd.Location = New System.Drawing.Point(90, 331)
        Me.txtAbr72L16Wd.Name = "txtAbr72L16Wd"
        Me.txtAbr72L16Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr72L16Wd.TabIndex = 161
        Me.txtAbr72L16Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L9Wd
        '
        Me.txtAbr72L9Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L9Wd.Enabled = False
        Me.txtAbr72L9Wd.Location = New System.Drawing.Point(90, 305)
        Me.txtAbr72L9Wd.Name = "txtAbr72L9Wd"
        Me.txtAbr72L9Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr72L9Wd.TabIndex = 160
        Me.txtAbr72L9Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7116Wd
        '
        Me.txtAbr7116Wd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7116Wd.Enabled = False
        Me.txtAbr7116Wd.Location = New System.Drawing.Point(90, 253)
        Me.txtAbr7116Wd.Name = "txtAbr7116Wd"
        Me.txtAbr7116Wd.Size = New System.Drawing.Size(63, 20)
        Me.txtAbr7116Wd.TabIndex = 162
        Me.txtAbr7116Wd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL75
        '
        Me.txtVe5MpKoWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL75.Enabled = False
        Me.txtVe5MpKoWdL75.Location = New System.Drawing.Point(76, 216)
        Me.txtVe5MpKoWdL75.Name = "txtVe5MpKoWdL75"
        Me.txtVe5MpKoWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL75.TabIndex = 169
        Me.txtVe5MpKoWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoWdL50
        '
        Me.txtVe5MpKoWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoWdL50.Enabled = False
        Me.txtVe5MpKoWdL50.Location = New System.Drawing.Point(76, 190)
        Me.txtVe5MpKoWdL50.Name = "txtVe5MpKoWdL50"
        Me.txtVe5MpKoWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe5MpKoWdL50.TabIndex = 168
        Me.txtVe5MpKoWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL8
        '
        Me.txtVe13MpCoWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL8.Enabled = False
        Me.txtVe13MpCoWdL8.Location = New System.Drawing.Point(66, 61)
        Me.txtVe13MpCoWdL8.Name = "txtVe13MpCoWdL8"
        Me.txtVe13MpCoWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL8.TabIndex = 228
        Me.txtVe13MpCoWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL16
        '
        Me.txtVe13MpCoWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL16.Enabled = False
        Me.txtVe13MpCoWdL16.Location = New System.Drawing.Point(66, 113)
        Me.txtVe13MpCoWdL16.Name = "txtVe13MpCoWdL16"
        Me.txtVe13MpCoWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL16.TabIndex = 230
        Me.txtVe13MpCoWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL12
        '
        Me.txtVe13MpCoWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL12.Enabled = False
        Me.txtVe13MpCoWdL12.Location = New System.Drawing.Point(66, 87)
        Me.txtVe13MpCoWdL12.Name = "txtVe13MpCoWdL12"
        Me.txtVe13MpCoWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL12.TabIndex = 229
        Me.txtVe13MpCoWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL25
        '
        Me.txtVe13MpCoWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL25.Enabled = False
        Me.txtVe13MpCoWdL25.Location = New System.Drawing.Point(66, 139)
        Me.txtVe13MpCoWdL25.Name = "txtVe13MpCoWdL25"
        Me.txtVe13MpCoWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL25.TabIndex = 231
        Me.txtVe13MpCoWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL35
        '
        Me.txtVe13MpCoWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL35.Enabled = False
        Me.txtVe13MpCoWdL35.Location = New System.Drawing.Point(66, 165)
        Me.txtVe13MpCoWdL35.Name = "txtVe13MpCoWdL35"
        Me.txtVe13MpCoWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL35.TabIndex = 232
        Me.txtVe13MpCoWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL5
        '
        Me.txtVe13MpCoWdL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL5.Enabled = False
        Me.txtVe13MpCoWdL5.Location = New System.Drawing.Point(66, 35)
        Me.txtVe13MpCoWdL5.Name = "txtVe13MpCoWdL5"
        Me.txtVe13MpCoWdL5.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL5.TabIndex = 222
        Me.txtVe13MpCoWdL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL50
        '
        Me.txtVe13MpCoWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL50.Enabled = False
        Me.txtVe13MpCoWdL50.Location = New System.Drawing.Point(66, 191)
        Me.txtVe13MpCoWdL50.Name = "txtVe13MpCoWdL50"
        Me.txtVe13MpCoWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL50.TabIndex = 235
        Me.txtVe13MpCoWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoWdL75
        '
        Me.txtVe13MpCoWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoWdL75.Enabled = False
        Me.txtVe13MpCoWdL75.Location = New System.Drawing.Point(66, 217)
        Me.txtVe13MpCoWdL75.Name = "txtVe13MpCoWdL75"
        Me.txtVe13MpCoWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpCoWdL75.TabIndex = 236
        Me.txtVe13MpCoWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL6
        '
        Me.txtVeWvgaEvWdL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL6.Enabled = False
        Me.txtVeWvgaEvWdL6.Location = New System.Drawing.Point(69, 36)
        Me.txtVeWvgaEvWdL6.Name = "txtVeWvgaEvWdL6"
        Me.txtVeWvgaEvWdL6.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL6.TabIndex = 171
        Me.txtVeWvgaEvWdL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL16
        '
        Me.txtVeWvgaEvWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL16.Enabled = False
        Me.txtVeWvgaEvWdL16.Location = New System.Drawing.Point(69, 114)
        Me.txtVeWvgaEvWdL16.Name = "txtVeWvgaEvWdL16"
        Me.txtVeWvgaEvWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL16.TabIndex = 179
        Me.txtVeWvgaEvWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL12
        '
        Me.txtVeWvgaEvWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL12.Enabled = False
        Me.txtVeWvgaEvWdL12.Location = New System.Drawing.Point(69, 88)
        Me.txtVeWvgaEvWdL12.Name = "txtVeWvgaEvWdL12"
        Me.txtVeWvgaEvWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL12.TabIndex = 178
        Me.txtVeWvgaEvWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL25
        '
        Me.txtVeWvgaEvWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL25.Enabled = False
        Me.txtVeWvgaEvWdL25.Location = New System.Drawing.Point(69, 140)
        Me.txtVeWvgaEvWdL25.Name = "txtVeWvgaEvWdL25"
        Me.txtVeWvgaEvWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL25.TabIndex = 180
        Me.txtVeWvgaEvWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL8
        '
        Me.txtVeWvgaEvWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL8.Enabled = False
        Me.txtVeWvgaEvWdL8.Location = New System.Drawing.Point(69, 62)
        Me.txtVeWvgaEvWdL8.Name = "txtVeWvgaEvWdL8"
        Me.txtVeWvgaEvWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL8.TabIndex = 177
        Me.txtVeWvgaEvWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL35
        '
        Me.txtVeWvgaEvWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL35.Enabled = False
        Me.txtVeWvgaEvWdL35.Location = New System.Drawing.Point(69, 166)
        Me.txtVeWvgaEvWdL35.Name = "txtVeWvgaEvWdL35"
        Me.txtVeWvgaEvWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL35.TabIndex = 181
        Me.txtVeWvgaEvWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL50
        '
        Me.txtVeWvgaEvWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL50.Enabled = False
        Me.txtVeWvgaEvWdL50.Location = New System.Drawing.Point(69, 192)
        Me.txtVeWvgaEvWdL50.Name = "txtVeWvgaEvWdL50"
        Me.txtVeWvgaEvWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL50.TabIndex = 184
        Me.txtVeWvgaEvWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvWdL75
        '
        Me.txtVeWvgaEvWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvWdL75.Enabled = False
        Me.txtVeWvgaEvWdL75.Location = New System.Drawing.Point(69, 218)
        Me.txtVeWvgaEvWdL75.Name = "txtVeWvgaEvWdL75"
        Me.txtVeWvgaEvWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVeWvgaEvWdL75.TabIndex = 185
        Me.txtVeWvgaEvWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaWdL8
        '
        Me.txtVe13MpTaWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaWdL8.Enabled = False
        Me.txtVe13MpTaWdL8.Location = New System.Drawing.Point(67, 36)
        Me.txtVe13MpTaWdL8.Name = "txtVe13MpTaWdL8"
        Me.txtVe13MpTaWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpTaWdL8.TabIndex = 265
        Me.txtVe13MpTaWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaWdL16
        '
        Me.txtVe13MpTaWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaWdL16.Enabled = False
        Me.txtVe13MpTaWdL16.Location = New System.Drawing.Point(67, 62)
        Me.txtVe13MpTaWdL16.Name = "txtVe13MpTaWdL16"
        Me.txtVe13MpTaWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpTaWdL16.TabIndex = 266
        Me.txtVe13MpTaWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaWdL50
        '
        Me.txtVe13MpTaWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaWdL50.Enabled = False
        Me.txtVe13MpTaWdL50.Location = New System.Drawing.Point(67, 114)
        Me.txtVe13MpTaWdL50.Name = "txtVe13MpTaWdL50"
        Me.txtVe13MpTaWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpTaWdL50.TabIndex = 268
        Me.txtVe13MpTaWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaWdL25
        '
        Me.txtVe13MpTaWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaWdL25.Enabled = False
        Me.txtVe13MpTaWdL25.Location = New System.Drawing.Point(67, 88)
        Me.txtVe13MpTaWdL25.Name = "txtVe13MpTaWdL25"
        Me.txtVe13MpTaWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpTaWdL25.TabIndex = 267
        Me.txtVe13MpTaWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL4
        '
        Me.txtIvuWvgaCmWdL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL4.Enabled = False
        Me.txtIvuWvgaCmWdL4.Location = New System.Drawing.Point(70, 37)
        Me.txtIvuWvgaCmWdL4.Name = "txtIvuWvgaCmWdL4"
        Me.txtIvuWvgaCmWdL4.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL4.TabIndex = 117
        Me.txtIvuWvgaCmWdL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL8
        '
        Me.txtIvuWvgaCmWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL8.Enabled = False
        Me.txtIvuWvgaCmWdL8.Location = New System.Drawing.Point(70, 63)
        Me.txtIvuWvgaCmWdL8.Name = "txtIvuWvgaCmWdL8"
        Me.txtIvuWvgaCmWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL8.TabIndex = 123
        Me.txtIvuWvgaCmWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL12
        '
        Me.txtIvuWvgaCmWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL12.Enabled = False
        Me.txtIvuWvgaCmWdL12.Location = New System.Drawing.Point(70, 89)
        Me.txtIvuWvgaCmWdL12.Name = "txtIvuWvgaCmWdL12"
        Me.txtIvuWvgaCmWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL12.TabIndex = 124
        Me.txtIvuWvgaCmWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL25
        '
        Me.txtIvuWvgaCmWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL25.Enabled = False
        Me.txtIvuWvgaCmWdL25.Location = New System.Drawing.Point(70, 115)
        Me.txtIvuWvgaCmWdL25.Name = "txtIvuWvgaCmWdL25"
        Me.txtIvuWvgaCmWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL25.TabIndex = 125
        Me.txtIvuWvgaCmWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL50
        '
        Me.txtIvuWvgaCmWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL50.Enabled = False
        Me.txtIvuWvgaCmWdL50.Location = New System.Drawing.Point(70, 139)
        Me.txtIvuWvgaCmWdL50.Name = "txtIvuWvgaCmWdL50"
        Me.txtIvuWvgaCmWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL50.TabIndex = 126
        Me.txtIvuWvgaCmWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmWdL75
        '
        Me.txtIvuWvgaCmWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmWdL75.Enabled = False
        Me.txtIvuWvgaCmWdL75.Location = New System.Drawing.Point(70, 165)
        Me.txtIvuWvgaCmWdL75.Name = "txtIvuWvgaCmWdL75"
        Me.txtIvuWvgaCmWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaCmWdL75.TabIndex = 127
        Me.txtIvuWvgaCmWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL4
        '
        Me.txtIvuWvgaCmFovvL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL4.Enabled = False
        Me.txtIvuWvgaCmFovvL4.Location = New System.Drawing.Point(104, 37)
        Me.txtIvuWvgaCmFovvL4.Name = "txtIvuWvgaCmFovvL4"
        Me.txtIvuWvgaCmFovvL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL4.TabIndex = 37
        Me.txtIvuWvgaCmFovvL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL4
        '
        Me.txtIvuWvgaCmFovhL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL4.Enabled = False
        Me.txtIvuWvgaCmFovhL4.Location = New System.Drawing.Point(53, 37)
        Me.txtIvuWvgaCmFovhL4.Name = "txtIvuWvgaCmFovhL4"
        Me.txtIvuWvgaCmFovhL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL4.TabIndex = 36
        Me.txtIvuWvgaCmFovhL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL8
        '
        Me.txtIvuWvgaCmFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL8.Enabled = False
        Me.txtIvuWvgaCmFovvL8.Location = New System.Drawing.Point(104, 63)
        Me.txtIvuWvgaCmFovvL8.Name = "txtIvuWvgaCmFovvL8"
        Me.txtIvuWvgaCmFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL8.TabIndex = 129
        Me.txtIvuWvgaCmFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL8
        '
        Me.txtIvuWvgaCmFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL8.Enabled = False
        Me.txtIvuWvgaCmFovhL8.Location = New System.Drawing.Point(53, 63)
        Me.txtIvuWvgaCmFovhL8.Name = "txtIvuWvgaCmFovhL8"
        Me.txtIvuWvgaCmFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL8.TabIndex = 128
        Me.txtIvuWvgaCmFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL25
        '
        Me.txtIvuWvgaCmFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL25.Enabled = False
        Me.txtIvuWvgaCmFovvL25.Location = New System.Drawing.Point(104, 115)
        Me.txtIvuWvgaCmFovvL25.Name = "txtIvuWvgaCmFovvL25"
        Me.txtIvuWvgaCmFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL25.TabIndex = 133
        Me.txtIvuWvgaCmFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL25
        '
        Me.txtIvuWvgaCmFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL25.Enabled = False
        Me.txtIvuWvgaCmFovhL25.Location = New System.Drawing.Point(53, 115)
        Me.txtIvuWvgaCmFovhL25.Name = "txtIvuWvgaCmFovhL25"
        Me.txtIvuWvgaCmFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL25.TabIndex = 132
        Me.txtIvuWvgaCmFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL12
        '
        Me.txtIvuWvgaCmFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL12.Enabled = False
        Me.txtIvuWvgaCmFovvL12.Location = New System.Drawing.Point(104, 89)
        Me.txtIvuWvgaCmFovvL12.Name = "txtIvuWvgaCmFovvL12"
        Me.txtIvuWvgaCmFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL12.TabIndex = 131
        Me.txtIvuWvgaCmFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL12
        '
        Me.txtIvuWvgaCmFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL12.Enabled = False
        Me.txtIvuWvgaCmFovhL12.Location = New System.Drawing.Point(53, 89)
        Me.txtIvuWvgaCmFovhL12.Name = "txtIvuWvgaCmFovhL12"
        Me.txtIvuWvgaCmFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL12.TabIndex = 130
        Me.txtIvuWvgaCmFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL75
        '
        Me.txtIvuWvgaCmFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL75.Enabled = False
        Me.txtIvuWvgaCmFovvL75.Location = New System.Drawing.Point(104, 165)
        Me.txtIvuWvgaCmFovvL75.Name = "txtIvuWvgaCmFovvL75"
        Me.txtIvuWvgaCmFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL75.TabIndex = 137
        Me.txtIvuWvgaCmFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL75
        '
        Me.txtIvuWvgaCmFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL75.Enabled = False
        Me.txtIvuWvgaCmFovhL75.Location = New System.Drawing.Point(53, 165)
        Me.txtIvuWvgaCmFovhL75.Name = "txtIvuWvgaCmFovhL75"
        Me.txtIvuWvgaCmFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL75.TabIndex = 136
        Me.txtIvuWvgaCmFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovvL50
        '
        Me.txtIvuWvgaCmFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovvL50.Enabled = False
        Me.txtIvuWvgaCmFovvL50.Location = New System.Drawing.Point(104, 139)
        Me.txtIvuWvgaCmFovvL50.Name = "txtIvuWvgaCmFovvL50"
        Me.txtIvuWvgaCmFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovvL50.TabIndex = 135
        Me.txtIvuWvgaCmFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaCmFovhL50
        '
        Me.txtIvuWvgaCmFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaCmFovhL50.Enabled = False
        Me.txtIvuWvgaCmFovhL50.Location = New System.Drawing.Point(53, 139)
        Me.txtIvuWvgaCmFovhL50.Name = "txtIvuWvgaCmFovhL50"
        Me.txtIvuWvgaCmFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaCmFovhL50.TabIndex = 134
        Me.txtIvuWvgaCmFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL4
        '
        Me.txtVeWvgaFovvL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL4.Enabled = False
        Me.txtVeWvgaFovvL4.Location = New System.Drawing.Point(104, 36)
        Me.txtVeWvgaFovvL4.Name = "txtVeWvgaFovvL4"
        Me.txtVeWvgaFovvL4.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL4.TabIndex = 139
        Me.txtVeWvgaFovvL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL4
        '
        Me.txtVeWvgaFovhL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL4.Enabled = False
        Me.txtVeWvgaFovhL4.Location = New System.Drawing.Point(53, 36)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
