' Declares the main window's controls and working state as fields of a partial Form. A menu strip,
' a status strip and a split container frame the window; a side panel holds text, masked, check,
' radio, combo and up-down inputs for searching and filtering; and three DataGridView grids are
' each paired with a BindingNavigator toolbar carrying extra buttons. Each control field is
' declared WithEvents, so a method in any part of this partial class can attach to its events with
' a Handles clause, and assigning a new object to the field moves those handlers to it. The
' remaining fields hold state that all methods of the class share: Boolean flags, references to
' other form types, integer counters, printing fields and running time totals.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every WithEvents field here, this is Nothing until an object is assigned, so reading
    ''' one of its members before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents File_MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_VisualizzaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLateraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarraDiStatoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScermoInteroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_StrumentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttivitaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresenzeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RubricaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_AmministrazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The status strip and split container are declared next to the menu fields; which controls
    ''' sit in which split panel is decided where they are added to a Controls collection.
    ''' </summary>
    Friend WithEvents StatoStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents Main_BodySplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents Menu_LateralePanel As System.Windows.Forms.Panel
    Friend WithEvents Nome_AttivitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data_AttivitaTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MaskedTextBox returns in Text only what its TextMaskFormat allows, so prompt and literal
    ''' characters may or may not appear in the value read back.
    ''' </summary>
    Friend WithEvents Cod_AttivitaMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SelezionaButton As System.Windows.Forms.Button
    Friend WithEvents Chiave_RicercaLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox4 keeps its generic name; code that refers to it must use that name as written.
    ''' </summary>
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Chiave_RicercaTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Two radio buttons uncheck each other automatically only when they share the same parent
    ''' container.
    ''' </summary>
    Friend WithEvents Ricerca_NomeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Ricerca_codiceRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Utente_FiltroCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ComboBox's SelectedIndex is -1 while nothing is selected, so code reading the choice
    ''' must allow for that case.
    ''' </summary>
    Friend WithEvents Utente_FiltroComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A TableLayoutPanel places its children by row and column, so a control's position comes from
    ''' its cell rather than from its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AziendeLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Tutti_ContattiLinkLabel As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' LinkLabel9 and the numbered PictureBox fields are used under these generic names.
    ''' </summary>
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PrivatiLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' This second table panel groups another set of link labels and pictures; LinkLabel1 and
    ''' LinkLabel4 to LinkLabel6 keep generic names.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Attivita_AccettateLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents AreaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScegliAreaButton As System.Windows.Forms.Button
    Friend WithEvents ClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_AreaMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Calendario_FiltroCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum; using it as an Integer
    ''' year needs a conversion.
    ''' </summary>
    Friend WithEvents Anno_FiltroNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mese_FiltroComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three labels after this panel only show text; code that fills them must write a string
    ''' to Text.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Giorni_FerieLabel As System.Windows.Forms.Label
    Friend WithEvents Giorni_MalattiaLabel As System.Windows.Forms.Label
    Friend WithEvents Ore_PermessoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These ToolStripButtons do nothing on Click unless a handler is attached, either through
    ''' Handles or with AddHandler.
    ''' </summary>
    Friend WithEvents Salva_AutorizzazioneToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_AutorizzazioneToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The grid has exactly two declared text columns; their DataPropertyName values decide which
    ''' source fields they show.
    ''' </summary>
    Friend WithEvents QualificheDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_QualificaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_QualificaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingNavigator moves through the BindingSource assigned to its BindingSource property;
    ''' the generically named label, buttons and text box that follow are the items usually linked
    ''' to its position and count.
    ''' </summary>
    Friend WithEvents QualificheBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The new, edit, delete, save and refresh buttons sit on the same toolbar as the navigation
    ''' items but act only through their own handlers.
    ''' </summary>
    Friend WithEvents Nuovo_QualificaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_QualificaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_QualificaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_QualificaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_QualificaToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The client grid declares three text columns; its navigator and buttons repeat the layout
    ''' used for the qualification grid.
    ''' </summary>
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_ClienteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sigla_ClienteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_ClienteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientiBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_ClienteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_ClienteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_ClienteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_ClienteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_ClienteToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' No column fields are declared for this grid, so its columns come either from its designer
    ''' setup or from automatic generation off the bound data.
    ''' </summary>
    Friend WithEvents AreeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AreeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_AreaToolStripButton As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' These three fields start as Nothing; any method that uses them depends on another having
    ''' assigned them first.
    ''' </summary>
    Dim objData As Data_Class
    Dim Totali_Mese As Totali_Mese_Class
    Dim Filtro As Filtro_Class

    ''' <summary>
    ''' Each flag starts False and keeps its value between calls, since it is a field and not a
    ''' local.
    ''' </summary>
    Dim IsOpen_Lavori_Presenze_Navigator As Boolean
    Dim IsOpen_Lavori_Attivita_Navigator As Boolean
    Dim IsOpen_Utenti_Sede_Navigator As Boolean
    Dim IsOpen_Aree_Cliente_Navigator As Boolean
    Dim IsOpen_Lavori_Utente_Navigator As Boolean

    ''' <summary>
    ''' These Friend fields are reachable from other code in the same assembly and stay Nothing
    ''' until a form is created and assigned; because they are not WithEvents, handling their events
    ''' needs AddHandler.
    ''' </summary>
    Friend SchedaSede_Frm As SchedaSede_Form
    Friend SchedaCliente_Frm As SchedaCliente_Form
    Friend SchedaArea_Frm As SchedaArea_Form
    Friend SchedaQualifica_Frm As SchedaQualifica_Form
    Friend SchedaAutorizzazione_Frm As SchedaAutorizzazione_Form
    Friend SchedaUtente_Frm As SchedaUtente_Form
    Friend SchedaContatto_Frm As SchedaContatto_Form
    Friend SchedaPresenza_Frm As SchedaPresenza_Form
    Friend SchedaAttivita_Frm As SchedaAttivita_Form
    Friend SchedaFestivo_Frm As SchedaFestivo_Form
    Friend SchedaFesteStandard_Frm As SchedaFesteStandard_Form
    Friend Login_Frm As Login_Form

    ''' <summary>
    ''' With one As clause, all six names are Integer and start at 0. Being fields, they are shared
    ''' by every method: if a method loops on i and calls another method that also loops on i, the
    ''' caller's counter is overwritten.
    ''' </summary>
    Dim i, j, i_save, j_save, Num_Utenti, Num_Lavori_Utente As Integer

    ''' <summary>
    ''' Both start at 0, so code that divides by PageStep or uses PageNumber as a page count must
    ''' set them first.
    ''' </summary>
    Dim PageNumber, PageStep As Integer
    ''' <summary>
    ''' Font starts as Nothing and implements IDisposable; replacing one assigned here without
    ''' disposing it leaves its handle to the finalizer.
    ''' </summary>
    Dim CarattereStampa As Font
    Dim NomeStampa As String
    Dim Point_Cursore As Point
    ''' <summary>
    ''' Dimensione is a Point, not a Size, so its values live in X and Y; both Points start at (0,
    ''' 0).
    ''' </summary>
    Dim Dimensione As Point
    ''' <summary>
    ''' m_testo starts as Nothing, so calling a member such as Length on it throws until a string is
    ''' assigned.
    ''' </summary>
    Private m_testo As String
    Private NumeroCaratteriInseriti, NumeroLineeInserite As Integer
    ''' <summary>
    ''' A RectangleF field starts as RectangleF.Empty, with zero location and size.
    ''' </summary>
    Private rectPrintingArea As RectangleF
    ''' <summary>
    ''' Both IDs start at 0 and persist between calls like the other fields.
    ''' </summary>
    Dim ID_Attivita, ID_Utente As Integer
    ''' <summary>
    ''' Both totals start at TimeSpan.Zero; adding with + throws OverflowException once a sum would
    ''' exceed TimeSpan.MaxValue.
    ''' </summary>
    Dim Tot_Tempo_Utente, Tot_Tempo As TimeSpan
    ''' <summary>
    ''' This is a typed row of DBBellanorDataSet. Reading through a typed property a column that
    ''' holds DBNull throws StrongTypingException, so the matching Is&lt;Column&gt;Null method must
    ''' be checked first. After the row is deleted and the change accepted, the row is detached and
    ''' its fields can no longer be read.
    ''' </summary>
    Dim Row_Attivita As DBBellanorDataSet.Tab_AttivitaRow

End Class
