Imports System.IO
Imports System.Xml

Imports Microsoft.Win32
Imports Gurock.SmartInspect

Imports JuiceGrinder.Library
Imports JuiceGrinder.Library.File

Partial Public NotInheritable Class Y
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Event Handlers"
    ''' <summary>
    ''' Saves the first fifty rows of BatchItems as one XML document at a path the user picks.
    ''' Nothing is written unless the dialog returns OK.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click

        ' Directory.Exists returns false for a null path, and GetDirectoryName gives null for a
        ' root path, so that case falls back to the last-submitted folder. This handler only reads
        ' CachedItemsLastSubmittedPath and does not update it after a save.
        If Directory.Exists(Path.GetDirectoryName(My.Settings.LocalDatabase)) Then
            ' Assume the default data directory. 
            Me.SaveFileDialog2.InitialDirectory = Path.GetDirectoryName(My.Settings.LocalDatabase)
        Else
            ' Use the path to the directory last opened by the user. 
            Me.SaveFileDialog2.InitialDirectory = My.Settings.CachedItemsLastSubmittedPath
        End If

        ' Title and Filter are set again on every click, so they follow the current strings.
        Me.SaveFileDialog2.Title = JuiceGrinder.Library.L.Strings(11033)
        ' The Filter text must be pipe-separated pairs of description and pattern, or the
        ' assignment throws ArgumentException, and this line is outside the Try.
        Me.SaveFileDialog2.Filter = JuiceGrinder.Library.L.Strings(11034)
        ' Passing Me makes this form the dialog's owner, so the dialog is modal to it.
        Select Case Me.SaveFileDialog2.ShowDialog(Me)
            ' Only OK continues to the save. SaveFileDialog2.FileName is read later, inside the
            ' Using, after the dialog has closed, so it holds the full path the user confirmed.
            ' BatchItems is not looked at before the dialog opens, so the dialog can return OK
            ' even when the list is too short to save.
            Case Windows.Forms.DialogResult.OK
                ' The Try covers the row lookups, the XML write and the success message, so each
                ' failure produces one log entry and one error box.
                Try
                    ' The fifty rows are fetched before the file is opened. A list with fewer than
                    ' fifty rows throws ArgumentOutOfRangeException here, the Catch below logs and
                    ' reports it, and no file is created or overwritten. Rows after the fiftieth
                    ' are never saved.
                    Dim Item1 As ListViewItem = BatchItems.Items(0)
                    ' Each ItemN holds BatchItems.Items(N − 1), because the names count from one
                    ' while the collection index counts from zero. Item1 is the first row, and
                    ' Item2, fetched here, is the second. The writes below reach rows only through
                    ' these fifty variables. An index written wrongly here would put that row's
                    ' text under another row's element names, and no error would be raised.
                    Dim Item2 As ListViewItem = BatchItems.Items(1)
                    Dim Item3 As ListViewItem = BatchItems.Items(2)
                    Dim Item4 As ListViewItem = BatchItems.Items(3)
                    Dim Item5 As ListViewItem = BatchItems.Items(4)
                    Dim Item6 As ListViewItem = BatchItems.Items(5)
                    Dim Item7 As ListViewItem = BatchItems.Items(6)
                    Dim Item8 As ListViewItem = BatchItems.Items(7)
                    Dim Item9 As ListViewItem = BatchItems.Items(8)
                    ' The indexer checks each index against the current Count. A list of exactly
                    ' nine rows passes Items(0) to Items(8) and fails here at Items(9). The Catch
                    ' therefore sees the first index that is missing, and later rows are never
                    ' looked at.
                    Dim Item10 As ListViewItem = BatchItems.Items(9)

                    ' Rows are chosen only by their position in the Items collection. Selection,
                    ' focus and checked state play no part. An unselected row among the first
                    ' fifty is saved, and a selected row at position fifty-one or later is not.
                    Dim Item11 As ListViewItem = BatchItems.Items(10)
                    Dim Item12 As ListViewItem = BatchItems.Items(11)
                    Dim Item13 As ListViewItem = BatchItems.Items(12)
                    Dim Item14 As ListViewItem = BatchItems.Items(13)
                    Dim Item15 As ListViewItem = BatchItems.Items(14)
                    Dim Item16 As ListViewItem = BatchItems.Items(15)
                    Dim Item17 As ListViewItem = BatchItems.Items(16)
                    Dim Item18 As ListViewItem = BatchItems.Items(17)
                    Dim Item19 As ListViewItem = BatchItems.Items(18)
                    ' The variables hold the ListViewItem objects themselves, and no subitem text
                    ' is read during these lookups. The text is read during the writes below. A
                    ' lookup here can only fail on the row index, while a row with too few
                    ' subitems fails later, after the file has been opened.
                    Dim Item20 As ListViewItem = BatchItems.Items(19)

                    ' Reaching this statement means Items(0) to Items(19) all exist, so Count is
                    ' at least twenty. This lookup needs a twenty-first row.
                    Dim Item21 As ListViewItem = BatchItems.Items(20)
                    Dim Item22 As ListViewItem = BatchItems.Items(21)
                    Dim Item23 As ListViewItem = BatchItems.Items(22)
                    Dim Item24 As ListViewItem = BatchItems.Items(23)
                    Dim Item25 As ListViewItem = BatchItems.Items(24)
                    Dim Item26 As ListViewItem = BatchItems.Items(25)
                    Dim Item27 As ListViewItem = BatchItems.Items(26)
                    Dim Item28 As ListViewItem = BatchItems.Items(27)
                    Dim Item29 As ListViewItem = BatchItems.Items(28)
                    ' Each lookup is its own statement, and there is no loop. Changing how many
                    ' rows are saved means adding or removing a lookup here, adding or removing
                    ' its five writes below, and renumbering every key that follows.
                    Dim Item30 As ListViewItem = BatchItems.Items(29)

                    ' Item31's five fields will use keys 11187 to 11191. This follows the rule
                    ' that row r starts at 11032 + 5r: 11032 + 155 = 11187.
                    Dim Item31 As ListViewItem = BatchItems.Items(30)
                    Dim Item32 As ListViewItem = BatchItems.Items(31)
                    Dim Item33 As ListViewItem = BatchItems.Items(32)
                    Dim Item34 As ListViewItem = BatchItems.Items(33)
                    Dim Item35 As ListViewItem = BatchItems.Items(34)
                    Dim Item36 As ListViewItem = BatchItems.Items(35)
                    Dim Item37 As ListViewItem = BatchItems.Items(36)
                    Dim Item38 As ListViewItem = BatchItems.Items(37)
                    Dim Item39 As ListViewItem = BatchItems.Items(38)
                    ' Item40 supplies the two-hundredth field element. Its fifth field is element
                    ' number 200 under the root and uses key 11236 = 11036 + 200.
                    Dim Item40 As ListViewItem = BatchItems.Items(39)

                    ' Item41 opens the last block of ten. A list of exactly forty rows fails here
                    ' with ArgumentOutOfRangeException for index 40, and the Catch below reports
                    ' it.
                    Dim Item41 As ListViewItem = BatchItems.Items(40)
                    Dim Item42 As ListViewItem = BatchItems.Items(41)
                    Dim Item43 As ListViewItem = BatchItems.Items(42)
                    Dim Item44 As ListViewItem = BatchItems.Items(43)
                    Dim Item45 As ListViewItem = BatchItems.Items(44)
                    Dim Item46 As ListViewItem = BatchItems.Items(45)
                    Dim Item47 As ListViewItem = BatchItems.Items(46)
                    Dim Item48 As ListViewItem = BatchItems.Items(47)
                    Dim Item49 As ListViewItem = BatchItems.Items(48)
                    ' Items(49) is the last lookup, so fifty rows is the smallest list that
                    ' reaches the writer. This row's fields use keys 11282 to 11286, the last
                    ' block in the write sequence.
                    Dim Item50 As ListViewItem = BatchItems.Items(49)

                    ' The Using below passes SaveFileDialog2.FileName directly to
                    ' XmlWriter.Create, which opens a FileStream for that path. A folder that no
                    ' longer exists, a read-only target or a file held open elsewhere raises an
                    ' exception from Create itself, such as IOException or
                    ' UnauthorizedAccessException. The Catch below handles it before any XML has
                    ' been produced. Only Indent is changed in the settings, so the other
                    ' XmlWriterSettings defaults apply, including Document conformance and
                    ' character checking.
                    With Me.BatchItems

                        ' Creating the writer creates or truncates the chosen file. Any exception
                        ' from here on, such as a row with fewer than six subitems, leaves that
                        ' file holding partial output. Disposing at End Using flushes and closes
                        ' the file before the success message appears.
                        Using XW As XmlWriter = XmlWriter.Create(Me.SaveFileDialog2.FileName, New XmlWriterSettings() With {.Indent = True})

                            ' Inside this With block, calls written as .WriteStartDocument and
                            ' calls written as XW.WriteStartElement reach the same writer, so the
                            ' two forms can be used interchangeably.
                            With XW
                                ' WriteStartDocument emits the XML declaration. With these
                                ' settings the file is UTF-8, and Indent only adds whitespace
                                ' between elements.
                                .WriteStartDocument()
                                ' The root element's name comes from key 11035 and has no
                                ' namespace or prefix. It must be a valid XML name, or the writer
                                ' throws ArgumentException. WriteStartDocument has to come before
                                ' this call, because the writer rejects a declaration once an
                                ' element has started.
                                XW.WriteStartElement(JuiceGrinder.Library.L.Strings(11035))

                                ' The attribute has to come straight after the start element. Once
                                ' a child element is written, XmlWriter throws
                                ' InvalidOperationException for an attribute on the root.
                                XW.WriteAttributeString(JuiceGrinder.Library.L.Strings(11036), CryoLicenser.NameLicensed)

                                ' Each row writes five flat elements under the root, one for each
                                ' of subitems 1 to 5, with no wrapper element per row. The name
                                ' key is 11037 + 5 × (row − 1) + (subitem − 1). Row 3, subitem 4
                                ' gives 11037 + 10 + 3 = 11050, and row 50, subitem 5 gives 11286.
                                ' Inserting or removing a field shifts every later key, and
                                ' readers that go by element order depend on this sequence.
                                ' Subitem 0, the item text, is not saved.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11037), Item1.SubItems(1).Text)
                                ' WriteElementString escapes markup characters in the text.
                                ' Characters that XML does not allow, such as most control
                                ' characters, throw ArgumentException because CheckCharacters
                                ' defaults to True.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11038), Item1.SubItems(2).Text)
                                ' Row 1, subitem 3 takes key 11037 + 0 + 2 = 11039. Visual Basic
                                ' evaluates arguments from left to right, so in each call the key
                                ' lookup runs before the subitem's Text is read.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11039), Item1.SubItems(3).Text)
                                ' Row 1 uses keys 11037 to 11041. Like the root name, the string
                                ' for each key must be a valid XML name. The same name may appear
                                ' on several elements, so two keys that return the same text cause
                                ' no error.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11040), Item1.SubItems(4).Text)
                                ' Subitem 5 is the highest index read from any row, so every row
                                ' needs at least six subitems, indices 0 to 5. For example, a row
                                ' with only four subitems writes its subitems 1 to 3 and then
                                ' throws at SubItems(4).
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11041), Item1.SubItems(5).Text)

                                ' Row 2 begins at 11042. In general, row r uses keys 11032 + 5r to
                                ' 11036 + 5r, so for r = 2 that is 11042 to 11046.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11042), Item2.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11043), Item2.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11044), Item2.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11045), Item2.SubItems(4).Text)
                                ' An empty subitem still produces an element, because
                                ' WriteElementString writes the element whatever its text.
                                ' Whenever the save completes, the file holds exactly 250 field
                                ' elements under the root: 5 per row for 50 rows.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11046), Item2.SubItems(5).Text)

                                ' Row 3 opens at 11047 = 11032 + 15. Counting the elements in file
                                ' order, the field at position p among the 250 uses key 11036 + p.
                                ' The first field of row 3 is position 11, so its key is 11047.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11047), Item3.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11048), Item3.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11049), Item3.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11050), Item3.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11051), Item3.SubItems(5).Text)

                                ' Row 4 uses keys 11052 to 11056. The tag names come from what
                                ' L.Strings returns for each key when the save runs, not from
                                ' anything stored in the list.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11052), Item4.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11053), Item4.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11054), Item4.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11055), Item4.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11056), Item4.SubItems(5).Text)

                                ' Row 5 starts at position 21 among the field elements, so its
                                ' keys run from 11036 + 21 = 11057 to 11061.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11057), Item5.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11058), Item5.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11059), Item5.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11060), Item5.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11061), Item5.SubItems(5).Text)

                                ' Row 6 uses keys 11062 to 11066. Within a row, the ItemN variable
                                ' stays fixed and only the subitem index changes, from 1 to 5.
                                ' Copying a block for another row means changing both the variable
                                ' and all five keys.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11062), Item6.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11063), Item6.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11064), Item6.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11065), Item6.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11066), Item6.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11067), Item7.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11068), Item7.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11069), Item7.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11070), Item7.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11071), Item7.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11072), Item8.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11073), Item8.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11074), Item8.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11075), Item8.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11076), Item8.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11077), Item9.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11078), Item9.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11079), Item9.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11080), Item9.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11081), Item9.SubItems(5).Text)

                                ' Row 10 completes the first fifty field elements. Its last key,
                                ' 11086, is 11036 + 50.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11082), Item10.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11083), Item10.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11084), Item10.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11085), Item10.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11086), Item10.SubItems(5).Text)

                                ' Row 11 starts at 11087 = 11032 + 55, one after row 10's last
                                ' key. The key sequence runs from 11037 to 11286 with no gaps.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11087), Item11.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11088), Item11.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11089), Item11.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11090), Item11.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11091), Item11.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11092), Item12.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11093), Item12.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11094), Item12.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11095), Item12.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11096), Item12.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11097), Item13.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11098), Item13.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11099), Item13.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11100), Item13.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11101), Item13.SubItems(5).Text)

                                ' Row 14 uses keys 11102 to 11106. To check an edit, subtract
                                ' 11032 from a row's first key: the result must divide by five,
                                ' and the quotient is the row number, as in (11102 − 11032) / 5 =
                                ' 14.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11102), Item14.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11103), Item14.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11104), Item14.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11105), Item14.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11106), Item14.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11107), Item15.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11108), Item15.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11109), Item15.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11110), Item15.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11111), Item15.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11112), Item16.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11113), Item16.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11114), Item16.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11115), Item16.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11116), Item16.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11117), Item17.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11118), Item17.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11119), Item17.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11120), Item17.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11121), Item17.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11122), Item18.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11123), Item18.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11124), Item18.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11125), Item18.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11126), Item18.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11127), Item19.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11128), Item19.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11129), Item19.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11130), Item19.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11131), Item19.SubItems(5).Text)

                                ' Row 20 ends at key 11136, which is the hundredth field element:
                                ' 11036 + 100.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11132), Item20.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11133), Item20.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11134), Item20.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11135), Item20.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11136), Item20.SubItems(5).Text)

                                ' Row 21 starts at 11137 = 11032 + 105. Its subitem 5 is element
                                ' position 105, so it uses key 11141.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11137), Item21.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11138), Item21.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11139), Item21.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11140), Item21.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11141), Item21.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11142), Item22.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11143), Item22.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11144), Item22.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11145), Item22.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11146), Item22.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11147), Item23.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11148), Item23.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11149), Item23.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11150), Item23.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11151), Item23.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11152), Item24.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11153), Item24.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11154), Item24.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11155), Item24.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11156), Item24.SubItems(5).Text)

                                ' Row 25 uses keys 11157 to 11161. Its last field is position 125,
                                ' the midpoint of the 250 elements.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11157), Item25.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11158), Item25.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11159), Item25.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11160), Item25.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11161), Item25.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11162), Item26.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11163), Item26.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11164), Item26.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11165), Item26.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11166), Item26.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11167), Item27.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11168), Item27.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11169), Item27.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11170), Item27.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11171), Item27.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11172), Item28.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11173), Item28.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11174), Item28.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11175), Item28.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11176), Item28.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11177), Item29.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11178), Item29.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11179), Item29.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11180), Item29.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11181), Item29.SubItems(5).Text)

                                ' Row 30 ends at key 11186 = 11036 + 150. When this block
                                ' finishes, three fifths of the fields have been written.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11182), Item30.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11183), Item30.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11184), Item30.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11185), Item30.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11186), Item30.SubItems(5).Text)

                                ' Row 31 uses keys 11187 to 11191, which matches Item31, the row
                                ' looked up as Items(30).
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11187), Item31.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11188), Item31.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11189), Item31.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11190), Item31.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11191), Item31.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11192), Item32.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11193), Item32.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11194), Item32.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11195), Item32.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11196), Item32.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11197), Item33.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11198), Item33.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11199), Item33.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11200), Item33.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11201), Item33.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11202), Item34.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11203), Item34.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11204), Item34.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11205), Item34.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11206), Item34.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11207), Item35.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11208), Item35.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11209), Item35.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11210), Item35.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11211), Item35.SubItems(5).Text)

                                ' Row 36 uses keys 11212 to 11216, and (11212 − 11032) / 5 = 36.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11212), Item36.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11213), Item36.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11214), Item36.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11215), Item36.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11216), Item36.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11217), Item37.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11218), Item37.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11219), Item37.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11220), Item37.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11221), Item37.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11222), Item38.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11223), Item38.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11224), Item38.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11225), Item38.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11226), Item38.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11227), Item39.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11228), Item39.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11229), Item39.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11230), Item39.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11231), Item39.SubItems(5).Text)

                                ' Row 40 ends at key 11236, which is position 200 among the field
                                ' elements.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11232), Item40.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11233), Item40.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11234), Item40.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11235), Item40.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11236), Item40.SubItems(5).Text)

                                ' Row 41 begins at 11237. From here to the end, the writes read
                                ' only Item41 to Item50, which were fetched from Items(40) to
                                ' Items(49).
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11237), Item41.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11238), Item41.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11239), Item41.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11240), Item41.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11241), Item41.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11242), Item42.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11243), Item42.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11244), Item42.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11245), Item42.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11246), Item42.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11247), Item43.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11248), Item43.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11249), Item43.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11250), Item43.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11251), Item43.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11252), Item44.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11253), Item44.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11254), Item44.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11255), Item44.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11256), Item44.SubItems(5).Text)

                                ' Row 45 uses keys 11257 to 11261, starting at 11032 + 225.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11257), Item45.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11258), Item45.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11259), Item45.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11260), Item45.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11261), Item45.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11262), Item46.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11263), Item46.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11264), Item46.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11265), Item46.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11266), Item46.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11267), Item47.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11268), Item47.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11269), Item47.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11270), Item47.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11271), Item47.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11272), Item48.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11273), Item48.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11274), Item48.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11275), Item48.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11276), Item48.SubItems(5).Text)

                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11277), Item49.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11278), Item49.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11279), Item49.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11280), Item49.SubItems(4).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11281), Item49.SubItems(5).Text)

                                ' Row 50, fetched from Items(49), writes the last five fields with
                                ' keys 11282 to 11286. The last key, 11286, equals 11036 + 250.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11282), Item50.SubItems(1).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11283), Item50.SubItems(2).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11284), Item50.SubItems(3).Text)
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11285), Item50.SubItems(4).Text)
                                ' A new field belongs above XW.WriteEndElement, so that it lands
                                ' inside the root. An element written after the root closes would
                                ' be a second top-level element, and the writer's default Document
                                ' conformance rejects that with InvalidOperationException.
                                XW.WriteElementString(JuiceGrinder.Library.L.Strings(11286), Item50.SubItems(5).Text)

                                ' WriteEndElement closes the root, and WriteEndDocument would also
                                ' close any element still open.
                                XW.WriteEndElement()
                                ' This completes the document. The writer's buffered output
                                ' reaches the file when End Using disposes the writer.
                                .WriteEndDocument()

                            End With
                        End Using
                        ' This line is reached only after End Using has closed the file, so the
                        ' message appears only once the whole document has been written.
                        Dim result As MsgBoxResult = MessageBox.Show(JuiceGrinder.Library.L.Strings(11287), JuiceGrinder.Library.L.Strings(11288), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End With

                Catch ex As Exception
                    ' Every exception from the Try block arrives here. That includes a missing
                    ' row, a row with too few subitems, an invalid element name or character, a
                    ' failure to open the file, and a failure while showing the success message.
                    ' The log call receives the text for key 11289 together with the full
                    ' exception.
                    Utilities.LogError(JuiceGrinder.Library.L.Strings(11289), ex)
                    ' Only the exception's message goes into the localized text shown to the user,
                    ' while the full exception goes to the log above.
                    Dim result As MsgBoxResult = MessageBox.Show(JuiceGrinder.Library.L.Strings(11290, ex.Message), JuiceGrinder.Library.L.Strings(11291), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            ' Cancel and any other dialog result leave the list and the disk untouched.
            Case Else
                ' Do nothing.
        End Select
    End Sub
#End Region
End Class
