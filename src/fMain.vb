Option Strict Off
Option Explicit On

Partial Public Class fMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Being WithEvents, these fields let methods attach handlers through Handles clauses.
    ''' Assigning another control to one of them moves those handlers to the new control and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents tbShortDesks As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaring a field creates no control: it stays Nothing until an instance is assigned, and
    ''' reading Text or any other member before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Being Friend, this field and the others here can be read and set by any code in the same
    ''' assembly, not only by the form itself, so renaming one means finding every use across the
    ''' project.
    ''' </summary>
    Friend WithEvents tbShortTables As System.Windows.Forms.TextBox
    Friend WithEvents tbShortChairs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox is a container, so controls placed inside it are positioned relative to it and
    ''' are hidden, moved or disabled along with it.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons in the same container are mutually exclusive. Keeping Yes and No together in
    ''' their own GroupBox stops them from clearing, or being cleared by, radio buttons elsewhere on
    ''' the form.
    ''' </summary>
    Friend WithEvents rbRepairNo As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Neither button of a pair has to be checked, so code that reads the answer can meet three
    ''' states: Yes checked, No checked, or neither.
    ''' </summary>
    Friend WithEvents rbRepairYes As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Label only displays its Text and cannot take keyboard focus, so users cannot edit what is
    ''' shown here.
    ''' </summary>
    Friend WithEvents lFilename As System.Windows.Forms.Label
    ''' <summary>
    ''' The ErrorProvider shows an icon beside any control given a non-empty error string. Setting
    ''' that control's string back to empty removes the icon.
    ''' </summary>
    Friend WithEvents ErrP1 As System.Windows.Forms.ErrorProvider
    ''' <summary>
    ''' Cell values in a DataGridView column are held as Object. With Option Strict Off, code that
    ''' treats them as numbers converts them at run time, and text that is not numeric makes that
    ''' conversion throw an InvalidCastException.
    ''' </summary>
    Friend WithEvents dgcTBGrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTBSubject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTBNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcSubjectCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PrintDialog only picks the printer and its settings. The pages themselves are drawn in a
    ''' PrintDocument's PrintPage event.
    ''' </summary>
    Friend WithEvents PrintD As System.Windows.Forms.PrintDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Calling Print on a PrintDocument raises BeginPrint, then PrintPage once per page, then
    ''' EndPrint. PrintPage runs again only while its handler sets e.HasMorePages to True, so a
    ''' three-page printout needs the flag True after pages one and two and False after page three.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Each PrintDocument raises its own PrintPage events, so a handler bound to one does not run
    ''' when the other prints.
    ''' </summary>
    Friend WithEvents MyPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A column's place on screen comes from its DisplayIndex, while Cells(i) on a row uses the
    ''' column's Index. The two can differ once columns are reordered, so looking cells up by column
    ''' name or by this field's Index stays correct.
    ''' </summary>
    Friend WithEvents dgcTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcGirls As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcBoys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcOrphans As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgNutrition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTransport As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcFeeExemptNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NatEmis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtGPS As System.Windows.Forms.TextBox
    Friend WithEvents lblGPS As System.Windows.Forms.Label
    Friend WithEvents txtEMIS As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR1_2_d As System.Windows.Forms.TextBox
    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR1_2_c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The group and its two radio buttons share the CPaUoR1_2_b stem, with _No and _Yes marking
    ''' each choice; the same stem-and-suffix pattern pairs gpbCPaUoR1_1_a with its buttons below.
    ''' </summary>
    Friend WithEvents gpbCPaUoR1_2_b As System.Windows.Forms.GroupBox
    Friend WithEvents radCPaUoR1_2_b_No As System.Windows.Forms.RadioButton
    Friend WithEvents radCPaUoR1_2_b_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR1_2_a As System.Windows.Forms.TextBox
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox261 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox258 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR1_1_b As System.Windows.Forms.TextBox
    Friend WithEvents TextBox260 As System.Windows.Forms.TextBox
    Friend WithEvents gpbCPaUoR1_1_a As System.Windows.Forms.GroupBox
    Friend WithEvents radCPaUoR1_1_a_No As System.Windows.Forms.RadioButton
    Friend WithEvents radCPaUoR1_1_a_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox257 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR2_3_c_iv As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR2_3_c_iii As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR2_3_c_ii As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPaUoR2_3_c_i As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A combo box cell must hold a value found in its column's Items or data source. A value that
    ''' is not there raises the grid's DataError event when the cell is formatted, and without a
    ''' handler the grid shows an error dialog.
    ''' </summary>
    Friend WithEvents dgcActivity As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents dgcParticipation As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' DataGridViewTextBoxColumn51 through DataGridViewTextBoxColumn87 are 37 numbered columns, and
    ''' the numbers give no hint of which grid holds each one or what it shows.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These three fields, numbered 1 to 3, follow the PrevYear…Pri pattern and use the same three
    ''' year numbers as the mark boxes that follow.
    ''' </summary>
    Friend WithEvents txtPrevYear1Pri As System.Windows.Forms.TextBox
    Friend WithEvents txtPrevYear2Pri As System.Windows.Forms.TextBox
    Friend WithEvents txtPrevYear3Pri As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The fifteen fields from here on form a 3 by 5 grid by name, Year1 to Year3 against Gr1 to
    ''' Gr5. Any code that reaches them by building a name from two counters depends on this exact
    ''' spelling, and adding one more Gr means three new fields, one per Year.
    ''' </summary>
    Friend WithEvents txtYear1Gr1Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr2Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr3Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr4Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr5Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr1Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr2Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr3Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr4Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr5Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr1Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr2Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr3Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr4Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr5Mark As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Components added to this container are disposed together when the container is disposed.
    ''' Until the field is assigned it is Nothing, so disposing it needs a Nothing check first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The reader is created as each fMain instance is constructed, because field initializers run
    ''' in the constructor. GetValue(key, type) reads a key from the application configuration's
    ''' appSettings section and throws an InvalidOperationException when the key is absent, so a
    ''' missing setting fails at the point of reading rather than yielding Nothing.
    ''' </summary>
    Dim configurationAppSettings As New System.Configuration.AppSettingsReader
#End Region 
End Class
