' Declares the controls of a Windows Forms form (search boxes, buttons, grids, tab pages, date
' pickers, check boxes, labels, a report viewer and three binding sources) along with public
' fields holding a business-layer object, two entity objects and captured codes, periods, a sale
' type, a counter and shift data. Every control is a Friend WithEvents field, so handlers bound
' with Handles clauses follow the field: assigning a new control to it detaches them from the old
' object and attaches them to the new one. The public fields pass state between any code that sets
' them and any code that reads them, and no assignment is validated. The DesignerGenerated
' attribute marks the class as maintained by the Windows Forms designer, so hand edits to these
' declarations can be lost when the designer rewrites them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TextChanged on this box fires on every keystroke and also whenever code assigns Text, so a
    ''' search driven by that event also runs on programmatic changes. An empty box reads as an
    ''' empty string, not Nothing.
    ''' </summary>
    Friend WithEvents txtbuscarcliente As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A button raises Click for a mouse click, for Enter or Space while it has focus, and for
    ''' PerformClick from code. A disabled button raises none of these.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. A control added without a
    ''' cell position goes to the next free cell, and extra rows or columns are added according to
    ''' GrowStyle.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox does not dispose an Image it is given when Image is replaced or cleared, so
    ''' whoever created that image still owns it.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each DataGridView keeps its own rows and columns. The grids share no data source with one
    ''' another through these declarations.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength limits only what the user types, 32767 characters by default. Text assigned from
    ''' code is not cut to that length.
    ''' </summary>
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the selected TabPage is shown. Controls on pages that have never been displayed may not
    ''' have window handles yet, so work that needs a handle can behave differently before the page
    ''' is first opened.
    ''' </summary>
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' When a grid is bound through DataSource, its rows come from that source and calling Rows.Add
    ''' throws InvalidOperationException. An unbound grid gets rows only from code that adds them.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtbuscarProducto As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged is raised both for user clicks and for code that sets Checked, so its
    ''' handlers also run during programmatic updates of these boxes.
    ''' </summary>
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A LineShape is drawn only inside a ShapeContainer, which is itself a control on a parent
    ''' surface. The line's start and end points are measured relative to that container.
    ''' </summary>
    Friend WithEvents ShapeContainer16 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With AllowUserToAddRows on, which is the default, a grid shows a blank new row at the end
    ''' that Rows.Count includes. For example, three data rows give a count of 4, so a loop over
    ''' Rows must skip the row whose IsNewRow is True.
    ''' </summary>
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Despite its text-box-style name, this is a Label: the user cannot type into it, and its Text
    ''' is only what code assigns. A number shown here is a String and must be parsed back before
    ''' any arithmetic.
    ''' </summary>
    Friend WithEvents txtspuntos As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown Value is a Decimal kept within Minimum..Maximum. Typed input is clamped to
    ''' that range, while setting Value outside it from code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtpuntos As System.Windows.Forms.Label
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView20 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Value is a DateTime that keeps the time of day of when it was set, so comparing it with a
    ''' stored date can miss matches unless Value.Date is used. Value must stay within MinDate and
    ''' MaxDate, and setting it outside them from code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nothing in these declarations keeps this picker's value on a particular side of
    ''' DateTimePicker11, so any range built from the two has to check which date is earlier.
    ''' </summary>
    Friend WithEvents DateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' With no item chosen, SelectedIndex is -1 and SelectedItem is Nothing. In the DropDown style,
    ''' Text can also hold typed text that matches no item in the list.
    ''' </summary>
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView26 As System.Windows.Forms.DataGridView
    Friend WithEvents ShapeContainer17 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView27 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker13 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker14 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents DataGridView28 As System.Windows.Forms.DataGridView
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel36 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel37 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TabControl8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    ''' <summary>
    ''' These lbl-prefixed labels are display-only, and their Text is a String. Any total rebuilt
    ''' from them must be parsed, and the current culture decides whether text such as "1,500.00"
    ''' parses as 1500 or fails, so what is written and what is read need the same culture.
    ''' </summary>
    Friend WithEvents lblApertura As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents lblDevolucion As System.Windows.Forms.Label
    Friend WithEvents lblSalida As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents lblAbono As System.Windows.Forms.Label
    Friend WithEvents lblentrada As System.Windows.Forms.Label
    Friend WithEvents lblDineroCaja As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents lblVentasEfectivo As System.Windows.Forms.Label
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer18 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents DataGridView13 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView29 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView30 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents DataGridView31 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel39 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents TabControl10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView32 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView33 As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A grid cell's Value is an Object that can be Nothing, or DBNull.Value for a bound database
    ''' null. CStr or CDec on DBNull.Value throws InvalidCastException, so cells that may be null
    ''' need a check before conversion.
    ''' </summary>
    Friend WithEvents DataGridView34 As System.Windows.Forms.DataGridView
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A LinkLabel does not navigate by itself. Clicking a link only raises LinkClicked, and that
    ''' handler must do the work.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' ReportViewer shows nothing until a report definition and its data sources are set, for
    ''' example on LocalReport, and RefreshReport is called. Each data source name has to match a
    ''' dataset name in the report definition, or that dataset renders no data.
    ''' </summary>
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Its Position and
    ''' Current item are shared by all of those controls, so moving Position from any one of them
    ''' moves the others too.
    ''' </summary>
    Friend WithEvents SACONFBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Assigning a new DataSource replaces the underlying list and raises ListChanged as a reset,
    ''' which makes bound grids rebuild all of their rows.
    ''' </summary>
    Friend WithEvents Encabesado_VentaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Detalle_VentaBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' These are public fields, not properties. Any code holding this form can read or replace
    ''' them, and nothing is notified when they change. The object fields start as Nothing, and
    ''' using a member on one before it is assigned throws NullReferenceException.
    ''' </summary>
    Public objnegocio As CAPA_NEGOCIO.Ventas
    ''' <summary>
    ''' CAPA_NEGOCIO.Ventas and CAPA_ENTIDAD.Ventas share the simple name Ventas, which is why these
    ''' declarations qualify each one by namespace. Importing both namespaces and writing a bare
    ''' Ventas would be ambiguous and would not compile.
    ''' </summary>
    Public objentidade As CAPA_ENTIDAD.Ventas
    Public objentidade1 As CAPA_ENTIDAD.ReporteDatos
    ''' <summary>
    ''' TIPOVENTA is an Integer, so it starts at 0 and can never be Nothing. Code cannot tell 0 as a
    ''' chosen type apart from a value that was never set.
    ''' </summary>
    Public TIPOVENTA As Integer
    ''' <summary>
    ''' The captured strings start as Nothing. In Visual Basic, s = "" is True for Nothing, but
    ''' calling s.Length or another member on Nothing throws.
    ''' </summary>
    Public CapturaCodigoCliente As String
    ''' <summary>
    ''' CapturaPeriodoCliente and CapturaPeriodoProducto are Strings, so a period stored here is not
    ''' checked as a calendar value. CapturaPeriodoUtilidad below is a Date.
    ''' </summary>
    Public CapturaPeriodoCliente As String
    Public CapturaCodigoProducto As String
    Public CapturaPeriodoProducto As String
    ''' <summary>
    ''' Date is a structure, so this field is never Nothing. Until it is assigned it holds
    ''' Date.MinValue, and checks for an unset period must compare against that value.
    ''' </summary>
    Public CapturaPeriodoUtilidad As Date
    ''' <summary>
    ''' Because NumeroDE is a String, leading zeros and non-digit characters are kept exactly, and
    ''' comparisons are by text, not by number. For example, "10" sorts before "9".
    ''' </summary>
    Public NumeroDE As String
    ''' <summary>
    ''' contadorclick is an Integer starting at 0. Unless integer overflow checks are turned off,
    ''' incrementing it past Integer.MaxValue throws OverflowException.
    ''' </summary>
    Public contadorclick As Integer
    ''' <summary>
    ''' usuariot and nroturnot are Strings that start as Nothing. A shift number stored in nroturnot
    ''' has to be parsed before any numeric use.
    ''' </summary>
    Public usuariot As String
    ''' <summary>
    ''' Integer.TryParse returns False for Nothing or empty text instead of throwing. CInt on a
    ''' Nothing String returns 0, while CInt on non-numeric text such as "A1" throws
    ''' InvalidCastException.
    ''' </summary>
    Public nroturnot As String

End Class
