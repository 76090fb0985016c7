' Stands in for DevExpress.XtraEditors: the forms and editors GenePro uses, each built on the
' closest WinForms control, with the Properties objects of Repository.vb.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Friend Module EditorHelper
        Friend ReadOnly Tips As New System.Windows.Forms.ToolTip

        Friend Function IsNull(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse IsDBNull(v)
        End Function

        Friend Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            Return Object.Equals(a, b) OrElse a.ToString = b.ToString
        End Function

        ''' <summary>Reads a list source into its values (ValueMember) and texts (DisplayMember).</summary>
        Friend Function ReadList(ByVal dataSource As Object, ByVal valueMember As String, ByVal displayMember As String, ByVal values As List(Of Object)) As List(Of String)
            Dim texts As New List(Of String)
            values.Clear()
            Dim items = TryCast(ListBindingHelper.GetList(dataSource, ""), IList)
            If items Is Nothing Then Return texts
            Dim props = ListBindingHelper.GetListItemProperties(items)
            Dim vp = If(valueMember <> "", props.Find(valueMember, True), Nothing)
            Dim dp = If(displayMember <> "", props.Find(displayMember, True), Nothing)
            For Each item In items
                values.Add(If(vp Is Nothing, item, vp.GetValue(item)))
                Dim d = If(dp Is Nothing, item, dp.GetValue(item))
                texts.Add(If(IsNull(d), "", d.ToString))
            Next
            Return texts
        End Function

        ''' <summary>Decimal places of a numeric format or mask such as "n1", "N00", "f2".</summary>
        Friend Function DecimalsOf(ByVal fmt As String, ByVal fallback As Integer) As Integer
            If fmt Is Nothing OrElse fmt.Length < 2 OrElse "nNfF".IndexOf(fmt(0)) < 0 Then Return fallback
            Dim n As Integer
            If Integer.TryParse(fmt.Substring(1), n) Then Return n
            Return fallback
        End Function
    End Module

    ''' <summary>Follows a list's changes (IBindingList.ListChanged) and calls back.</summary>
    Friend Class ListWatcher
        Private mList As IBindingList
        Private ReadOnly mOnChange As Action

        Public Sub New(ByVal onChange As Action)
            mOnChange = onChange
        End Sub

        Public Sub Watch(ByVal dataSource As Object)
            Dim l = TryCast(ListBindingHelper.GetList(dataSource, ""), IBindingList)
            If l Is mList Then Return
            If mList IsNot Nothing Then RemoveHandler mList.ListChanged, AddressOf Changed
            mList = l
            If mList IsNot Nothing Then AddHandler mList.ListChanged, AddressOf Changed
        End Sub

        Private Sub Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            mOnChange()
        End Sub
    End Class

    Public Class FormIconOptions
        Private ReadOnly mForm As Form

        Friend Sub New(ByVal f As Form)
            mForm = f
        End Sub

        Public Property Icon As Icon
            Get
                Return mForm.Icon
            End Get
            Set(ByVal value As Icon)
                mForm.Icon = value
            End Set
        End Property
    End Class

    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property IconOptions As FormIconOptions

        Public Sub New()
            IconOptions = New FormIconOptions(Me)
        End Sub
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions

        Public Sub New()
            ImageOptions = New SimpleButtonImageOptions(Me)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(ByVal value As Image)
                MyBase.Image = value
                TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return Tips.GetToolTip(Me)
            End Get
            Set(ByVal value As String)
                Tips.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    Public Class SimpleButtonImageOptions
        Private ReadOnly mButton As SimpleButton

        Friend Sub New(ByVal b As SimpleButton)
            mButton = b
        End Sub

        Public Property Image As Image
            Get
                Return mButton.Image
            End Get
            Set(ByVal value As Image)
                mButton.Image = value
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub()
                                               Appearance.ApplyTo(Me)
                                               TextAlign = Appearance.TextOptions.ToContentAlignment(ContentAlignment.TopLeft)
                                           End Sub
        End Sub
    End Class

    ''' <summary>A panel with a caption band drawn at its top.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            Padding = New Padding(2, 21, 2, 2)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler AppearanceCaption.Changed, Sub()
                                                      Padding = New Padding(2, AppearanceCaption.Font.Height + 6, 2, 2)
                                                      Invalidate()
                                                  End Sub
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim band As New Rectangle(0, 0, Width - 1, Padding.Top - 2)
            Using b As New SolidBrush(ControlPaint.Dark(BackColor, 0.05F))
                e.Graphics.FillRectangle(b, band)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, band.Bottom, Width - 1, band.Bottom)
            Dim fc = If(AppearanceCaption.ForeColor.IsEmpty, ForeColor, AppearanceCaption.ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, AppearanceCaption.Font, New Rectangle(4, 0, Width - 8, band.Height), fc, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private mBorder As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorder
            End Get
            Set(ByVal value As BorderStyles)
                mBorder = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitterControl
        Inherits Splitter
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit
        Public Event EditValueChanged As EventHandler
        Private mCaption As String = ""

        Public Sub New()
            AddHandler Properties.PropertiesChanged, AddressOf ApplyProperties
        End Sub

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            If Properties.Caption <> mCaption Then
                mCaption = Properties.Caption
                Text = mCaption
            End If
            AutoCheck = Not Properties.ReadOnly
            Properties.Appearance.ApplyTo(Me)
            If Properties.Appearance.Options.UseTextOptions Then AutoEllipsis = Properties.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
        End Sub

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = Not IsNull(value) AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property ToolTip As String
            Get
                Return Tips.GetToolTip(Me)
            End Get
            Set(ByVal value As String)
                Tips.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly mProps As RepositoryItemTextEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Protected Sub New(ByVal props As RepositoryItemTextEdit)
            mProps = props
            AddHandler props.PropertiesChanged, Sub() ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return mProps
            End Get
        End Property

        Protected Overridable Sub ApplyProperties()
            CharacterCasing = mProps.CharacterCasing
            ' A MaxLength of zero or less becomes the TextBox limit of 32767 characters, while in
            ' DevExpress zero means the length is not limited.
            MaxLength = If(mProps.MaxLength > 0, mProps.MaxLength, 32767)
            [ReadOnly] = mProps.ReadOnly
            mProps.Appearance.ApplyTo(Me)
        End Sub

        ''' <summary>
        ''' EditValue always reads back as the box's Text string, so a number set here returns as
        ''' its text and Nothing or DBNull returns as an empty string. A DevExpress TextEdit keeps
        ''' the object that was assigned until the user edits it.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(IsNull(value), "", value.ToString)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A text box that drops down the texts entered before.</summary>
    Public Class MRUEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemMRUEdit
        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(IsNull(value), "", value.ToString)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            MyBase.OnValidated(e)
            If Text <> "" Then
                Items.Remove(Text)
                Items.Insert(0, Text)
            End If
        End Sub
    End Class

    ''' <summary>Shows its EditValue as a link; a click opens it in the browser.</summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel

        Public ReadOnly Property Properties As New RepositoryItemHyperLinkEdit

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(IsNull(value), "", value.ToString)
            End Set
        End Property

        Public Sub ShowBrowser(ByVal url As String)
            Process.Start(url)
        End Sub

        Protected Overrides Sub OnLinkClicked(ByVal e As LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            ShowBrowser(Text)
        End Sub
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New RepositoryItemProgressBar

        Public Sub New()
            AddHandler Properties.PropertiesChanged, Sub()
                                                         Minimum = Properties.Minimum
                                                         Maximum = Properties.Maximum
                                                     End Sub
        End Sub

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal v As Integer)
                Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
    End Class

    ''' <summary>A number box. MinValue = MaxValue means no limits, as in the original.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public ReadOnly Property Properties As New RepositoryItemSpinEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.PropertiesChanged, Sub() ApplyProperties()
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            If Properties.MinValue = Properties.MaxValue Then
                ' With equal limits the range here is only widened to plus or minus one billion,
                ' not removed, so values beyond that are clamped by the Value setter.
                Minimum = -1000000000D : Maximum = 1000000000D
            Else
                Minimum = Properties.MinValue : Maximum = Properties.MaxValue
            End If
            Increment = Properties.Increment
            Dim fmt = If(Properties.Mask.EditMask <> "", Properties.Mask.EditMask, Properties.DisplayFormat.FormatString)
            DecimalPlaces = If(Properties.IsFloatValue, DecimalsOf(fmt, 2), 0)
            ThousandsSeparator = fmt.StartsWith("n", StringComparison.OrdinalIgnoreCase)
            [ReadOnly] = Properties.ReadOnly
            InterceptArrowKeys = Not Properties.ReadOnly
            Properties.Appearance.ApplyTo(Me)
        End Sub

        Public Shadows Property Value As Decimal
            Get
                Return MyBase.Value
            End Get
            Set(ByVal v As Decimal)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                Value = If(IsNull(v), 0D, CDec(v))
            End Set
        End Property

        ' As in DevExpress, a click on a spin button takes the focus.
        Public Overrides Sub UpButton()
            Focus()
            If Not Properties.ReadOnly Then MyBase.UpButton()
        End Sub

        Public Overrides Sub DownButton()
            Focus()
            If Not Properties.ReadOnly Then MyBase.DownButton()
        End Sub

        ' Mono sets ChangingText before it writes the text; when the text stays the same, no
        ' TextChanged clears it and the user's next key would not count as an edit.
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub

        ' What was typed counts while the box still has the focus, as in DevExpress, not only
        ' once Mono takes it after the focus has gone.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If UserEdit Then ValidateEditText()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class DateEdit
        Inherits DateTimePicker

        Public ReadOnly Property Properties As New RepositoryItemDateEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.PropertiesChanged, Sub()
                                                         Dim f = Properties.DisplayFormat.FormatString
                                                         If f <> "" AndAlso f.Length > 1 Then
                                                             Format = DateTimePickerFormat.Custom
                                                             CustomFormat = f
                                                         Else
                                                             Format = DateTimePickerFormat.Short
                                                         End If
                                                         Enabled = Enabled And Not Properties.ReadOnly
                                                     End Sub
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                ' Nothing or DBNull is ignored and the previous date stays shown, unlike a
                ' DevExpress DateEdit, which takes a null EditValue and shows an empty box. Dates
                ' outside the picker's MinDate/MaxDate are clamped to those bounds.
                If IsNull(v) Then Return
                Dim d = CDate(v)
                Value = If(d < MinDate, MinDate, If(d > MaxDate, MaxDate, d))
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A drop-down list filled from Properties.DataSource; EditValue is the ValueMember
    ''' of the chosen row and may be set to a value not (yet) in the list.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemLookUpEdit
        Public Event EditValueChanged As EventHandler
        Private mValue As Object
        Private mLoading As Boolean
        Private ReadOnly mValues As New List(Of Object)
        Private ReadOnly mWatcher As ListWatcher

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            mWatcher = New ListWatcher(AddressOf Reload)
            AddHandler Properties.PropertiesChanged, Sub()
                                                         mWatcher.Watch(Properties.DataSource)
                                                         If Properties.PopupWidth > 0 Then DropDownWidth = Math.Max(Width, Properties.PopupWidth)
                                                         Properties.Appearance.ApplyTo(Me)
                                                         Reload()
                                                     End Sub
        End Sub

        Private Sub Reload()
            mLoading = True
            Try
                BeginUpdate()
                Items.Clear()
                For Each t In ReadList(Properties.DataSource, Properties.ValueMember, Properties.DisplayMember, mValues)
                    Items.Add(t)
                Next
                EndUpdate()
                ShowValue()
            Finally
                mLoading = False
            End Try
        End Sub

        Private Sub ShowValue()
            Dim i = mValues.FindIndex(Function(v) SameValue(v, mValue))
            Dim was = mLoading
            mLoading = True
            SelectedIndex = If(IsNull(mValue), -1, i)
            mLoading = was
        End Sub

        Public Property EditValue As Object
            Get
                Return mValue
            End Get
            Set(ByVal value As Object)
                If SameValue(value, mValue) AndAlso (value Is Nothing) = (mValue Is Nothing) Then Return
                mValue = value
                ShowValue()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If mLoading OrElse SelectedIndex < 0 OrElse SelectedIndex >= mValues.Count Then Return
            If Properties.ReadOnly Then ShowValue() : Return
            Dim v = mValues(SelectedIndex)
            If Not SameValue(v, mValue) Then
                mValue = v
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>A checked list filled from DataSource (DisplayMember texts); ValueMember kept.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private mSource As Object
        Private ReadOnly mValues As New List(Of Object)
        Private ReadOnly mWatcher As ListWatcher
        Private mDisplay As String = ""
        Public Property ValueMember As String = ""
        ''' <summary>
        ''' ItemHeight is stored but never passed to the list, so it has no effect here, unlike
        ''' DevExpress, where it sets the height of each item.
        ''' </summary>
        Public Shadows Property ItemHeight As Integer

        Public Sub New()
            CheckOnClick = True
            mWatcher = New ListWatcher(AddressOf Reload)
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
                mWatcher.Watch(value)
                Reload()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return mDisplay
            End Get
            Set(ByVal value As String)
                mDisplay = value
                Reload()
            End Set
        End Property

        ''' <summary>Raised, as DevExpress does, once an item's new check state is in place.</summary>
        Public Shadows Event ItemCheck As EventHandler

        Protected Overrides Sub OnItemCheck(ByVal ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() RaiseEvent ItemCheck(Me, EventArgs.Empty)))
        End Sub

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>The ValueMember of item index.</summary>
        Public Function GetItemValue(ByVal index As Integer) As Object
            Return mValues(index)
        End Function

        Private Sub Reload()
            Dim oldChecked As New HashSet(Of String)(CheckedItems.Cast(Of Object).Select(Function(o) o.ToString))
            BeginUpdate()
            Items.Clear()
            For Each t In ReadList(mSource, ValueMember, mDisplay, mValues)
                Items.Add(t, oldChecked.Contains(t))
            Next
            EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
    End Class

    Public Class HScrollBar
        Inherits System.Windows.Forms.HScrollBar

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Enum NavigatorButtonsTextLocation
        None
        Begin
        Center
        [End]
    End Enum

    Public Class NavigatorButton
        Friend ReadOnly Item As ToolStripButton

        Friend Sub New(ByVal text As String, ByVal tip As String)
            Item = New ToolStripButton(text) With {.ToolTipText = tip}
        End Sub

        Public Property Visible As Boolean
            Get
                Return Item.Available
            End Get
            Set(ByVal value As Boolean)
                Item.Available = value
            End Set
        End Property
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton("|<", "First")
        Public ReadOnly Property Prev As New NavigatorButton("<", "Previous")
        Public ReadOnly Property [Next] As New NavigatorButton(">", "Next")
        Public ReadOnly Property Last As New NavigatorButton(">|", "Last")
        Public ReadOnly Property Append As New NavigatorButton("+", "Append")
        Public ReadOnly Property Remove As New NavigatorButton("-", "Delete")
        Public ReadOnly Property EndEdit As New NavigatorButton("OK", "End edit")
        Public ReadOnly Property CancelEdit As New NavigatorButton("X", "Cancel edit")
    End Class

    ''' <summary>Moves through the rows of DataSource (the form's CurrencyManager for it, which a
    ''' grid bound to the same list shares) and shows "Record n of m".</summary>
    Public Class DataNavigator
        Inherits ToolStrip

        Public ReadOnly Property Buttons As New NavigatorButtons
        Private ReadOnly mLabel As New ToolStripLabel
        Private mSource As Object
        Private mCm As CurrencyManager
        Private mTextLocation As NavigatorButtonsTextLocation = NavigatorButtonsTextLocation.End

        Public Sub New()
            MyBase.New()
            GripStyle = ToolStripGripStyle.Hidden
            Dock = DockStyle.Bottom
            With Buttons
                For Each b In { .First, .Prev, .Next, .Last, .Append, .Remove, .EndEdit, .CancelEdit}
                    Items.Add(b.Item)
                Next
                AddHandler .First.Item.Click, Sub() Move(0, False)
                AddHandler .Prev.Item.Click, Sub() Move(-1, True)
                AddHandler .Next.Item.Click, Sub() Move(1, True)
                AddHandler .Last.Item.Click, Sub() Move(Integer.MaxValue, False)
                AddHandler .Append.Item.Click, Sub() If mCm IsNot Nothing Then mCm.AddNew()
                AddHandler .Remove.Item.Click, Sub() If mCm IsNot Nothing AndAlso mCm.Count > 0 Then mCm.RemoveAt(mCm.Position)
                AddHandler .EndEdit.Item.Click, Sub() If mCm IsNot Nothing Then mCm.EndCurrentEdit()
                AddHandler .CancelEdit.Item.Click, Sub() If mCm IsNot Nothing Then mCm.CancelCurrentEdit()
            End With
            Items.Add(mLabel)
        End Sub

        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
                Attach()
            End Set
        End Property

        Public Property TextLocation As NavigatorButtonsTextLocation
            Get
                Return mTextLocation
            End Get
            Set(ByVal value As NavigatorButtonsTextLocation)
                mTextLocation = value
                mLabel.Available = value <> NavigatorButtonsTextLocation.None
                Items.Remove(mLabel)
                Items.Insert(If(value = NavigatorButtonsTextLocation.Begin, 0, Items.Count), mLabel)
            End Set
        End Property

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Attach()
        End Sub

        Private Sub Attach()
            If mCm IsNot Nothing Then
                RemoveHandler mCm.PositionChanged, AddressOf ShowPosition
                RemoveHandler mCm.ItemChanged, AddressOf ShowPosition
                RemoveHandler mCm.ListChanged, AddressOf ShowPosition
            End If
            mCm = Nothing
            If mSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                mCm = TryCast(BindingContext(mSource), CurrencyManager)
                If mCm IsNot Nothing Then
                    AddHandler mCm.PositionChanged, AddressOf ShowPosition
                    AddHandler mCm.ItemChanged, AddressOf ShowPosition
                    AddHandler mCm.ListChanged, AddressOf ShowPosition
                End If
            End If
            ShowPosition(Nothing, Nothing)
        End Sub

        Private Sub Move(ByVal delta As Integer, ByVal relative As Boolean)
            If mCm Is Nothing OrElse mCm.Count = 0 Then Return
            Dim p As Long = If(relative, CLng(mCm.Position) + delta, delta)
            mCm.Position = CInt(Math.Max(0, Math.Min(mCm.Count - 1, p)))
        End Sub

        Private Sub ShowPosition(ByVal sender As Object, ByVal e As EventArgs)
            Dim n = If(mCm Is Nothing, 0, mCm.Count)
            mLabel.Text = "Record " & If(n = 0, 0, mCm.Position + 1) & " of " & n
        End Sub
    End Class

End Namespace
