Namespace ___zalroto
' Call proxies (NOTES.md "The proxy-helper pattern"): each call passes a token that picks the one
' framework member the call stands for. One module per proxy, holding its tokens and methods.

''' <summary>mox(value, mot): value Is Nothing; mou: IsNumeric(value); mov: CBool(value).</summary>
Friend Module BoolConverter
  Public ReadOnly mot As Integer = 1
  Public ReadOnly mou As Integer = 2
  Public ReadOnly mov As Integer = 3

  Public Function mox(ByVal value As Object, ByVal token As Integer) As Boolean
    Select Case token
      Case mot : Return value Is Nothing
      Case mou : Return IsNumeric(value)
      Case mov : Return CBool(value)
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>moq(left, right, textCompare, mom): left = right, compared as VB compares Objects.</summary>
Friend Module ButtonChecker
  Public ReadOnly mom As Integer = 1

  Public Function moq(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean, ByVal token As Integer) As Boolean
    Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
  End Function
End Module

''' <summary>mlt(a, b, c, mls): the three texts joined.</summary>
Friend Module CallInfoFactory
  Public ReadOnly mls As Integer = 1

  Public Function mlt(ByVal first As String, ByVal second As String, ByVal third As String, ByVal token As Integer) As String
    Return String.Concat(first, second, third)
  End Function
End Module

''' <summary>mjm(reader, miw): reader.Read(); miv: reader.HasRows.</summary>
Friend Module CaseSensitivityDefaults
  Public ReadOnly miv As Integer = 1
  Public ReadOnly miw As Integer = 2

  Public Function mjm(ByVal reader As System.Data.OleDb.OleDbDataReader, ByVal token As Integer) As Boolean
    Select Case token
      Case miv : Return reader.HasRows
      Case miw : Return reader.Read()
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>mol(target, moc): the grid cell's Value; mog: the tool strip item's Tag.</summary>
Friend Module CellAccessor
  Public ReadOnly moc As Integer = 1
  Public ReadOnly mog As Integer = 2

  Public Function mol(ByVal target As Object, ByVal token As Integer) As Object
    Select Case token
      Case moc : Return DirectCast(target, DataGridViewCell).Value
      Case mog : Return DirectCast(target, ToolStripItem).Tag
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>mlj(target, value, mla): sets the grid cell's Value; mli: the tool strip item's ToolTipText.</summary>
Friend Module CellImageSetter
  Public ReadOnly mla As Integer = 1
  Public ReadOnly mli As Integer = 2

  Public Sub mlj(ByVal target As Object, ByVal value As Object, ByVal token As Integer)
    Select Case token
      Case mla : DirectCast(target, DataGridViewCell).Value = value
      Case mli : DirectCast(target, ToolStripItem).ToolTipText = CStr(value)
      Case Else : Throw New ArgumentOutOfRangeException(NameOf(token))
    End Select
  End Sub
End Module

''' <summary>mkw(grid, columnName, rowIndex, mkv): the grid's cell in that column and row.</summary>
Friend Module CellLocator
  Public ReadOnly mkv As Integer = 1

  Public Function mkw(ByVal grid As DataGridView, ByVal columnName As String, ByVal rowIndex As Integer, ByVal token As Integer) As DataGridViewCell
    Return grid.Item(columnName, rowIndex)
  End Function
End Module

''' <summary>mpi(value, mph): CLng(value).</summary>
Friend Module CellValueConverter
  Public ReadOnly mph As Integer = 1

  Public Function mpi(ByVal value As Object, ByVal token As Integer) As Long
    Return CLng(value)
  End Function
End Module

''' <summary>men(target, value, mcr): sets the event's Cancel; mds: the tool strip item's Visible.</summary>
Friend Module CloseHandler
  Public ReadOnly mcr As Integer = 1
  Public ReadOnly mds As Integer = 2

  Public Sub men(ByVal target As Object, ByVal value As Boolean, ByVal token As Integer)
    Select Case token
      Case mcr : DirectCast(target, System.ComponentModel.CancelEventArgs).Cancel = value
      Case mds : DirectCast(target, ToolStripItem).Visible = value
      Case Else : Throw New ArgumentOutOfRangeException(NameOf(token))
    End Select
  End Sub
End Module

''' <summary>mos(text, caption, buttons, icon, defaultButton, mor): MessageBox.Show with a default button.</summary>
Friend Module ConfirmDialog
  Public ReadOnly mor As Integer = 1

  Public Function mos(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton, ByVal token As Integer) As DialogResult
    Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
  End Function
End Module

''' <summary>lzg(target, lxr): closes the reader; lzb: selects all of the field's text; lzd: focuses the control.</summary>
Friend Module ControlStateHelper
  Public ReadOnly lxr As Integer = 1
  Public ReadOnly lzb As Integer = 2
  Public ReadOnly lzd As Integer = 3

  Public Sub lzg(ByVal target As Object, ByVal token As Integer)
    Select Case token
      Case lxr : DirectCast(target, System.Data.OleDb.OleDbDataReader).Close()
      Case lzb : target.SelectAll()
      Case lzd : DirectCast(target, Control).Focus()
      Case Else : Throw New ArgumentOutOfRangeException(NameOf(token))
    End Select
  End Sub
End Module

''' <summary>mui(left, right, textCompare, muh): VB's string comparison (-1, 0 or 1).</summary>
Friend Module CultureComparer
  Public ReadOnly muh As Integer = 1

  Public Function mui(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean, ByVal token As Integer) As Integer
    Return CompilerServices.Operators.CompareString(left, right, textCompare)
  End Function
End Module

''' <summary>nea(value, ndz): the Decimal as a Double.</summary>
Friend Module DecimalConverter
  Public ReadOnly ndz As Integer = 1

  Public Function nea(ByVal value As Decimal, ByVal token As Integer) As Double
    Return Convert.ToDouble(value)
  End Function
End Module

''' <summary>mlv(text, caption, buttons, icon, mlu): MessageBox.Show.</summary>
Friend Module DialogHelper
  Public ReadOnly mlu As Integer = 1

  Public Function mlv(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal token As Integer) As DialogResult
    Return MessageBox.Show(text, caption, buttons, icon)
  End Function
End Module

''' <summary>mfa(reader, name, mev): the reader's field of that name.</summary>
Friend Module FieldAccessor
  Public ReadOnly mev As Integer = 1

  Public Function mfa(ByVal reader As System.Data.OleDb.OleDbDataReader, ByVal name As String, ByVal token As Integer) As Object
    Return reader.Item(name)
  End Function
End Module

''' <summary>ndr(grid, columnIndex, rowIndex, ndq): the grid's cell at that column and row.</summary>
Friend Module GridCellLocator
  Public ReadOnly ndq As Integer = 1

  Public Function ndr(ByVal grid As DataGridView, ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal token As Integer) As DataGridViewCell
    Return grid.Item(columnIndex, rowIndex)
  End Function
End Module

''' <summary>mif(rows, index, mic): removes the row at that index.</summary>
Friend Module GridHelper
  Public ReadOnly mic As Integer = 1

  Public Sub mif(ByVal rows As DataGridViewRowCollection, ByVal index As Integer, ByVal token As Integer)
    rows.RemoveAt(index)
  End Sub
End Module

''' <summary>mjo(grid, mjn): the grid's Rows.</summary>
Friend Module GridRowAccessor
  Public ReadOnly mjn As Integer = 1

  Public Function mjo(ByVal grid As DataGridView, ByVal token As Integer) As DataGridViewRowCollection
    Return grid.Rows
  End Function
End Module

''' <summary>mpk(grid, mpj): the grid's CurrentRow (Nothing when there is none).</summary>
Friend Module GridRowLookup
  Public ReadOnly mpj As Integer = 1

  Public Function mpk(ByVal grid As DataGridView, ByVal token As Integer) As DataGridViewRow
    Return grid.CurrentRow
  End Function
End Module

''' <summary>mqp(strip, mqn): the tool strip's Items.</summary>
Friend Module ItemCollectionAccess
  Public ReadOnly mqn As Integer = 1

  Public Function mqp(ByVal strip As ToolStrip, ByVal token As Integer) As ToolStripItemCollection
    Return strip.Items
  End Function
End Module

''' <summary>
''' mgp(target, mfg / mfj): the control's Text; mgm: the special folders' Temp path;
''' mgn: the number format's NumberDecimalSeparator.
''' </summary>
Friend Module LocaleHelper
  Public ReadOnly mfg As Integer = 1
  Public ReadOnly mfj As Integer = 2
  Public ReadOnly mgm As Integer = 3
  Public ReadOnly mgn As Integer = 4

  Public Function mgp(ByVal target As Object, ByVal token As Integer) As String
    Select Case token
      Case mfg, mfj : Return DirectCast(target, Control).Text
      Case mgm : Return DirectCast(target, Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy).Temp
      Case mgn : Return DirectCast(target, Globalization.NumberFormatInfo).NumberDecimalSeparator
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>mci(target, text, mac / lzz): sets the control's Text; mae: the tool strip item's Text.</summary>
Friend Module MessageHelper
  Public ReadOnly mac As Integer = 1
  Public ReadOnly lzz As Integer = 2
  Public ReadOnly mae As Integer = 3

  Public Sub mci(ByVal target As Object, ByVal text As String, ByVal token As Integer)
    Select Case token
      Case mac, lzz : DirectCast(target, Control).Text = text
      Case mae : DirectCast(target, ToolStripItem).Text = text
      Case Else : Throw New ArgumentOutOfRangeException(NameOf(token))
    End Select
  End Sub
End Module

''' <summary>mkz(value, mkx / mky): RuntimeHelpers.GetObjectValue(value), the value as VB passes an Object on.</summary>
Friend Module NullValueHelper
  Public ReadOnly mkx As Integer = 1
  Public ReadOnly mky As Integer = 2

  Public Function mkz(ByVal value As Object, ByVal token As Integer) As Object
    Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
  End Function
End Module

''' <summary>ndw(value, ndu): CDbl(value).</summary>
Friend Module NumberParser
  Public ReadOnly ndu As Integer = 1

  Public Function ndw(ByVal value As Object, ByVal token As Integer) As Double
    Return CDbl(value)
  End Function
End Module

''' <summary>mpu(left, right, mpn): left &amp; right; mpo: left / right; mpp: left * right; mpq / mps: left Or right.</summary>
Friend Module ObjectConverter
  Public ReadOnly mpn As Integer = 1
  Public ReadOnly mpo As Integer = 2
  Public ReadOnly mpp As Integer = 3
  Public ReadOnly mpq As Integer = 4
  Public ReadOnly mps As Integer = 5

  Public Function mpu(ByVal left As Object, ByVal right As Object, ByVal token As Integer) As Object
    Select Case token
      Case mpn : Return CompilerServices.Operators.ConcatenateObject(left, right)
      Case mpo : Return CompilerServices.Operators.DivideObject(left, right)
      Case mpp : Return CompilerServices.Operators.MultiplyObject(left, right)
      Case mpq, mps : Return CompilerServices.Operators.OrObject(left, right)
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>nit(value, nis): CStr(value).</summary>
Friend Module os
  Public ReadOnly nis As Integer = 1

  Public Function nit(ByVal value As Long, ByVal token As Integer) As String
    Return CStr(value)
  End Function
End Module

''' <summary>GetBasePath(Token): the folder the program starts from.</summary>
Friend Module PathSource
  Public ReadOnly Token As Integer = 1

  Public Function GetBasePath(ByVal token As Integer) As String
    Return Application.StartupPath
  End Function
End Module

''' <summary>
''' mku(target, mjq): the grid's RowCount; mjr: the row's Index; mjx: the text's length;
''' mkf: the row collection's Count.
''' </summary>
Friend Module RowCounter
  Public ReadOnly mjq As Integer = 1
  Public ReadOnly mjr As Integer = 2
  Public ReadOnly mjx As Integer = 3
  Public ReadOnly mkf As Integer = 4

  Public Function mku(ByVal target As Object, ByVal token As Integer) As Integer
    Select Case token
      Case mjq : Return DirectCast(target, DataGridView).RowCount
      Case mjr : Return DirectCast(target, DataGridViewRow).Index
      Case mjx : Return Len(CStr(target))
      Case mkf : Return DirectCast(target, DataGridViewRowCollection).Count
    End Select
    Throw New ArgumentOutOfRangeException(NameOf(token))
  End Function
End Module

''' <summary>nna(value, Token8): CDec(value).</summary>
Friend Module Sentinel8
  Public ReadOnly Token8 As Integer = 8

  Public Function nna(ByVal value As Double, ByVal token As Integer) As Decimal
    Return CDec(value)
  End Function
End Module

''' <summary>npn(fileSystem, Token36): the file system's SpecialDirectories.</summary>
Friend Module Sentinel36
  Public ReadOnly Token36 As Integer = 36

  Public Function npn(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal token As Integer) As Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy
    Return fileSystem.SpecialDirectories
  End Function
End Module

''' <summary>nrp(value, Token63): CDec(value).</summary>
Friend Module Sentinel63
  Public ReadOnly Token63 As Integer = 63

  Public Function nrp(ByVal value As Object, ByVal token As Integer) As Decimal
    Return CDec(value)
  End Function
End Module

''' <summary>nue(value, Token88): CDec(value).</summary>
Friend Module Sentinel88
  Public ReadOnly Token88 As Integer = 88

  Public Function nue(ByVal value As Long, ByVal token As Integer) As Decimal
    Return CDec(value)
  End Function
End Module

''' <summary>nug(left, right, Token89): Decimal.Compare(left, right).</summary>
Friend Module Sentinel89
  Public ReadOnly Token89 As Integer = 89

  Public Function nug(ByVal left As Decimal, ByVal right As Decimal, ByVal token As Integer) As Integer
    Return Decimal.Compare(left, right)
  End Function
End Module

''' <summary>nuw(left, right, textCompare, Token94 / Token94Third / Token94Fourth): left = right on Objects, as an Object.</summary>
Friend Module Sentinel94
  Public ReadOnly Token94 As Integer = 94
  Public ReadOnly Token94Third As Integer = 943
  Public ReadOnly Token94Fourth As Integer = 944

  Public Function nuw(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean, ByVal token As Integer) As Object
    Return CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
  End Function
End Module

''' <summary>nvf(text, find, compare, Token97): InStr(text, find, compare).</summary>
Friend Module Sentinel97
  Public ReadOnly Token97 As Integer = 97

  Public Function nvf(ByVal text As String, ByVal find As String, ByVal compare As CompareMethod, ByVal token As Integer) As Integer
    Return InStr(text, find, compare)
  End Function
End Module

''' <summary>nwl(settings, name, value, Token112): sets the setting of that name.</summary>
Friend Module Sentinel112
  Public ReadOnly Token112 As Integer = 112

  Public Sub nwl(ByVal settings As Configuration.ApplicationSettingsBase, ByVal name As String, ByVal value As Object, ByVal token As Integer)
    settings.Item(name) = value
  End Sub
End Module

''' <summary>nwu(e, Token116): the key event's KeyCode.</summary>
Friend Module Sentinel116
  Public ReadOnly Token116 As Integer = 116

  Public Function nwu(ByVal e As KeyEventArgs, ByVal token As Integer) As Keys
    Return e.KeyCode
  End Function
End Module

''' <summary>nxe(items, key, Token121): the item of that name in the collection.</summary>
Friend Module Sentinel121
  Public ReadOnly Token121 As Integer = 121

  Public Function nxe(ByVal items As ToolStripItemCollection, ByVal key As String, ByVal token As Integer) As ToolStripItem
    Return items.Item(key)
  End Function
End Module

''' <summary>nys(value, Token140): CStr(value).</summary>
Friend Module Sentinel140
  Public ReadOnly Token140 As Integer = 140

  Public Function nys(ByVal value As Decimal, ByVal token As Integer) As String
    Return CStr(value)
  End Function
End Module

''' <summary>nza(text, startIndex, length, Token144): text.Substring(startIndex, length).</summary>
Friend Module Sentinel144
  Public ReadOnly Token144 As Integer = 144

  Public Function nza(ByVal text As String, ByVal startIndex As Integer, ByVal length As Integer, ByVal token As Integer) As String
    Return text.Substring(startIndex, length)
  End Function
End Module

''' <summary>nzh(text, startIndex, Token146Fourth): text.Substring(startIndex).</summary>
Friend Module Sentinel146
  Public ReadOnly Token146Fourth As Integer = 1464

  Public Function nzh(ByVal text As String, ByVal startIndex As Integer, ByVal token As Integer) As String
    Return text.Substring(startIndex)
  End Function
End Module

''' <summary>nzj(value, style, Token147): Format(value, style).</summary>
Friend Module Sentinel147
  Public ReadOnly Token147 As Integer = 147

  Public Function nzj(ByVal value As Object, ByVal style As String, ByVal token As Integer) As String
    Return Format(value, style)
  End Function
End Module

''' <summary>oco(text, find, Token185): text.IndexOf(find).</summary>
Friend Module Sentinel185
  Public ReadOnly Token185 As Integer = 185

  Public Function oco(ByVal text As String, ByVal find As String, ByVal token As Integer) As Integer
    Return text.IndexOf(find)
  End Function
End Module

''' <summary>ofy(folder, pattern, searchOption, Token227): IO.Directory.GetFiles(folder, pattern, searchOption).</summary>
Friend Module Sentinel227
  Public ReadOnly Token227 As Integer = 227

  Public Function ofy(ByVal folder As String, ByVal pattern As String, ByVal searchOption As IO.SearchOption, ByVal token As Integer) As String()
    Return IO.Directory.GetFiles(folder, pattern, searchOption)
  End Function
End Module

''' <summary>ogh(Token231): the current culture.</summary>
Friend Module Sentinel231
  Public ReadOnly Token231 As Integer = 231

  Public Function ogh(ByVal token As Integer) As Globalization.CultureInfo
    Return Globalization.CultureInfo.CurrentCulture
  End Function
End Module

''' <summary>ogj(culture, Token232): the culture's NumberFormat.</summary>
Friend Module Sentinel232
  Public ReadOnly Token232 As Integer = 232

  Public Function ogj(ByVal culture As Globalization.CultureInfo, ByVal token As Integer) As Globalization.NumberFormatInfo
    Return culture.NumberFormat
  End Function
End Module

''' <summary>mpm(value, Instance): CStr(value).</summary>
Friend Module StringConverter
  Public ReadOnly Instance As Integer = 1

  Public Function mpm(ByVal value As Object, ByVal token As Integer) As String
    Return CStr(value)
  End Function
End Module

''' <summary>mma(first, second, mlz): the two texts joined.</summary>
Friend Module TextComposer
  Public ReadOnly mlz As Integer = 1

  Public Function mma(ByVal first As String, ByVal second As String, ByVal token As Integer) As String
    Return String.Concat(first, second)
  End Function
End Module

''' <summary>muq(text, find, replacement, start, count, compare, mup): Replace(text, find, replacement, start, count, compare).</summary>
Friend Module TextReplacer
  Public ReadOnly mup As Integer = 1

  Public Function muq(ByVal text As String, ByVal find As String, ByVal replacement As String, ByVal start As Integer, ByVal count As Integer, ByVal compare As CompareMethod, ByVal token As Integer) As String
    Return Replace(text, find, replacement, start, count, compare)
  End Function
End Module

''' <summary>mve(source, target, mvd): ToolStripManager.Merge(source, target).</summary>
Friend Module ToolStripBinder
  Public ReadOnly mvd As Integer = 1

  Public Function mve(ByVal source As ToolStrip, ByVal target As ToolStrip, ByVal token As Integer) As Boolean
    Return ToolStripManager.Merge(source, target)
  End Function
End Module

''' <summary>mvg(target, mvf): ToolStripManager.RevertMerge(target).</summary>
Friend Module ToolStripStyler
  Public ReadOnly mvf As Integer = 1

  Public Function mvg(ByVal target As ToolStrip, ByVal token As Integer) As Boolean
    Return ToolStripManager.RevertMerge(target)
  End Function
End Module

End Namespace
