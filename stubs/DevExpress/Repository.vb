' Stands in for DevExpress.XtraEditors.Repository: the settings ("Properties") of each editor,
' used by the editors of XtraEditors.vb and as in-cell editors of the grid.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings shared by all editors. PropertiesChanged tells the editor to apply them
    ''' (held back between BeginInit and EndInit).</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private mInit As Integer
        Private mReadOnly As Boolean
        Private mNullText As String = ""
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        ''' <summary>
        ''' Buttons sits on every item in this stub; in the library only RepositoryItemButtonEdit
        ''' and the settings derived from it have a Buttons collection.
        ''' </summary>
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Event PropertiesChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(ByVal value As Boolean)
                mReadOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return mNullText
            End Get
            Set(ByVal value As String)
                mNullText = value : OnPropertiesChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit -= 1
            OnPropertiesChanged()
        End Sub

        Protected Sub OnPropertiesChanged()
            If mInit <= 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raises EditValueChanging; returns False when a handler cancelled the change.</summary>
        Public Function RaiseEditValueChanging(ByVal e As ChangingEventArgs) As Boolean
            RaiseEvent EditValueChanging(Me, e)
            Return Not e.Cancel
        End Function

        Public Overridable Function GetDisplayText(ByVal editValue As Object) As String
            Return DisplayFormat.GetDisplayText(editValue)
        End Function
    End Class

    ''' <summary>
    ''' Only EditMask and ShowPlaceHolders exist here; the library's MaskProperties also has
    ''' MaskType, which decides how EditMask is read.
    ''' </summary>
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property ShowPlaceHolders As Boolean = True
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private mCasing As CharacterCasing
        Private mMaxLength As Integer
        Public ReadOnly Property Mask As New MaskProperties

        Public Property CharacterCasing As CharacterCasing
            Get
                Return mCasing
            End Get
            Set(ByVal value As CharacterCasing)
                mCasing = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return mMaxLength
            End Get
            Set(ByVal value As Integer)
                mMaxLength = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private mCaption As String = ""
        Public Property CheckStyle As CheckStyles

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemTextEdit

        Private mIncrement As Decimal = 1D
        Private mMin As Decimal
        Private mMax As Decimal
        Private mIsFloat As Boolean = True

        Public Property Increment As Decimal
            Get
                Return mIncrement
            End Get
            Set(ByVal value As Decimal)
                mIncrement = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property MinValue As Decimal
            Get
                Return mMin
            End Get
            Set(ByVal value As Decimal)
                mMin = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return mMax
            End Get
            Set(ByVal value As Decimal)
                mMax = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property IsFloatValue As Boolean
            Get
                Return mIsFloat
            End Get
            Set(ByVal value As Boolean)
                mIsFloat = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private mMax As Integer = 100
        Public Property Minimum As Integer

        Public Property Maximum As Integer
            Get
                Return mMax
            End Get
            Set(ByVal value As Integer)
                mMax = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    ''' <summary>Settings of a lookup: the list (DataSource) and which fields are the value and the text.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' These lookup settings derive straight from RepositoryItem in this stub, so text-edit
        ''' settings such as MaxLength, CharacterCasing and Mask are absent; in the library the
        ''' lookup settings descend from the text-edit settings.
        ''' </summary>
        Private mDataSource As Object
        Private mDisplayMember As String = ""
        Private mValueMember As String = ""
        Public Property PopupWidth As Integer
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return mDisplayMember
            End Get
            Set(ByVal value As String)
                mDisplayMember = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return mValueMember
            End Get
            Set(ByVal value As String)
                mValueMember = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The DisplayMember of the list row whose ValueMember equals the value (NullText when none).</summary>
        Public Overrides Function GetDisplayText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse IsDBNull(editValue) Then Return NullText
            Dim list = ListBindingHelper.GetList(mDataSource, "")
            Dim items = TryCast(list, IList)
            If items Is Nothing OrElse items.Count = 0 Then Return editValue.ToString
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim vp = If(mValueMember <> "", props.Find(mValueMember, True), Nothing)
            Dim dp = If(mDisplayMember <> "", props.Find(mDisplayMember, True), Nothing)
            For Each item In items
                Dim v = If(vp Is Nothing, item, vp.GetValue(item))
                If Object.Equals(v, editValue) OrElse (v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString = editValue.ToString) Then
                    Dim d = If(dp Is Nothing, item, dp.GetValue(item))
                    Return If(d Is Nothing OrElse IsDBNull(d), "", d.ToString)
                End If
            Next
            Return NullText
        End Function
    End Class

End Namespace
