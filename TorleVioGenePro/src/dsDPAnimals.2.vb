' Adds part of the typed row class DPAnimalsRow to the dataset dsDPAnimals: paired Single
' properties t6 to t25 and a6 to a25, each reading and writing one column of the row through the
' DataRow indexer. Each getter takes its DataColumn object from tableDPAnimals, reads the value
' and converts it with CType. When the field holds DBNull, that conversion throws
' InvalidCastException, which the getter rethrows as StrongTypingException naming the column and
' keeping the original as inner exception. Each setter stores its value through the same indexer,
' so the row's edit state, change events and constraints apply as for any DataRow write. The
' properties share only the row and its table, and they need no order of calls.
Partial Class dsDPAnimals
    Inherits Global.System.Data.DataSet

    Partial Public Class DPAnimalsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reads and writes one Single field of the row. The getter has no path for an empty field,
        ''' so a caller that may meet DBNull must test the column first or handle
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t6() As Single
            Get
                Try
                    ' The indexer reads the row's default version: the proposed value while an
                    ' edit begun with BeginEdit is open, otherwise the current one.
                    Return CType(Me(Me.tableDPAnimals.t6Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught, so other failures from the indexer,
                    ' such as reading a deleted row, reach the caller unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 't6' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The Single is boxed and stored through the DataRow indexer, which raises the
                ' table's ColumnChanging event before the value is stored and ColumnChanged after
                ' it.
                Me(Me.tableDPAnimals.t6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over this accessor when only user code is
        ''' shown, so a StrongTypingException thrown here surfaces at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a6() As Single
            Get
                Try
                    ' CType accepts any boxed numeric value that converts to Single, so a boxed
                    ' Integer 3 comes back as 3.0F; DBNull has no such conversion and ends in the
                    ' Catch.
                    Return CType(Me(Me.tableDPAnimals.a6Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a6' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The parameter is a value type, so passing Nothing stores 0 and not DBNull; this
                ' property cannot clear the field.
                Me(Me.tableDPAnimals.a6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t7() As Single
            Get
                Try
                    ' On a deleted row the indexer throws DeletedRowInaccessibleException here,
                    ' before CType runs, so that case does not get the DBNull message.
                    Return CType(Me(Me.tableDPAnimals.t7Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't7' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Outside BeginEdit the write goes straight into the current version, and a row
                ' that was Unchanged becomes Modified until AcceptChanges or RejectChanges.
                Me(Me.tableDPAnimals.t7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The column is reached through its DataColumn object on tableDPAnimals rather than by
        ''' name, so no name lookup happens on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a7() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a7Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException and not from
                    ' InvalidCastException, so a caller that catches InvalidCastException will not
                    ' see this failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a7' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Inside an open BeginEdit the value goes to the proposed version; EndEdit commits
                ' it and CancelEdit discards it, so the getter again returns what it did before.
                Me(Me.tableDPAnimals.a7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t8() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t8Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column but not the row, so a caller that needs to know
                    ' which row was empty must catch the exception and add that itself.
                    Throw New Global.System.Data.StrongTypingException("The value for column 't8' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Single keeps about seven significant digits, so a value of 123456789 assigned
                ' here reads back as 123456792.
                Me(Me.tableDPAnimals.t8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a8() As Single
            Get
                Try
                    ' Read after a write in the same open edit, this returns the newly proposed
                    ' value, not the value held before the edit.
                    Return CType(Me(Me.tableDPAnimals.a8Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a8' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' NaN and the infinities are ordinary Single values and are stored as such; they
                ' do not mark the field as empty the way DBNull does.
                Me(Me.tableDPAnimals.a8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes its own column, separate from the one behind a9, so setting one never
        ''' changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t9() As Single
            Get
                Try
                    ' A value read here and widened to Double keeps its binary Single form, so
                    ' 0.1F becomes 0.100000001490116 and not 0.1.
                    Return CType(Me(Me.tableDPAnimals.t9Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't9' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' A Double assigned here is narrowed to Single, explicitly with CSng under Option
                ' Strict On; a value beyond about 3.4E38, such as 1E39, becomes positive infinity
                ' instead of raising an error.
                Me(Me.tableDPAnimals.t9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a9() As Single
            Get
                Try
                    ' On a row made with NewRow and not yet added to the table, the indexer serves
                    ' the proposed values set so far; a field never set holds its column default,
                    ' and if that default is DBNull the Catch fires.
                    Return CType(Me(Me.tableDPAnimals.a9Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' Because of this wrapper, an empty field reports the column and table by name
                    ' rather than a bare cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a9' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' A ColumnChanging handler on the table can replace e.ProposedValue or throw, so
                ' the stored value may differ from the one passed, and a throw stops the
                ' assignment.
                Me(Me.tableDPAnimals.a9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Both the getter and the setter act on this one row only; neither uses tableDPAnimals for
        ''' anything but the column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t10() As Single
            Get
                Try
                    ' CType goes through the Visual Basic conversion rules, so a boxed Decimal
                    ' 2.5D would also come back as 2.5F, not only a stored Single.
                    Return CType(Me(Me.tableDPAnimals.t10Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't10' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The write does not call AcceptChanges; the change stays pending, and
                ' RejectChanges on the row can still undo it.
                Me(Me.tableDPAnimals.t10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a10() As Single
            Get
                Try
                    ' An empty field costs a thrown and caught exception on every read, so loops
                    ' over many rows that may hold DBNull are better served by testing the column
                    ' first.
                    Return CType(Me(Me.tableDPAnimals.a10Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a10' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Writing the same number twice still goes through the indexer each time and
                ' raises the change events again.
                Me(Me.tableDPAnimals.a10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t11() As Single
            Get
                Try
                    ' The Return sits inside the Try, so the read and the conversion are the only
                    ' steps whose InvalidCastException is mapped.
                    Return CType(Me(Me.tableDPAnimals.t11Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't11' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Outside BeginEdit each assignment counts as its own edit, so the table's
                ' RowChanging and RowChanged events fire once for this single column write.
                Me(Me.tableDPAnimals.t11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a11() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a11Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' The failure is wrapped, not swallowed: the getter either returns a real
                    ' Single or throws, and never returns 0 for an empty field.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a11' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' No range is checked; any Single, negative, zero or very large, is passed to the
                ' row as given.
                Me(Me.tableDPAnimals.a11Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same read, convert and rethrow pattern as the other accessors here, so a
        ''' change to the exception type or message has to be repeated in each of them to keep them
        ''' uniform.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t12() As Single
            Get
                Try
                    ' A stored 0 returns 0.0F normally; only DBNull takes the Catch path, so zero
                    ' and an empty field stay distinct for readers.
                    Return CType(Me(Me.tableDPAnimals.t12Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't12' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' When EnforceConstraints is on and the column takes part in a unique constraint,
                ' a write that duplicates another row's value raises ConstraintException.
                Me(Me.tableDPAnimals.t12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a12() As Single
            Get
                Try
                    ' Me(...) is the row's own Item property, so this read sees writes made
                    ' through the untyped indexer as well, since both address the same DataColumn.
                    Return CType(Me(Me.tableDPAnimals.a12Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a12' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The setter returns no confirmation; callers that need to know the write took
                ' effect must read the property back or watch ColumnChanged.
                Me(Me.tableDPAnimals.a12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t13() As Single
            Get
                Try
                    ' While a ColumnChanging handler for this column runs, the indexer still
                    ' returns the old value; the incoming one is only in the event's
                    ' ProposedValue.
                    Return CType(Me(Me.tableDPAnimals.t13Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't13' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Writing to a row whose RowState is Deleted throws
                ' DeletedRowInaccessibleException from the indexer.
                Me(Me.tableDPAnimals.t13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a13() As Single
            Get
                Try
                    ' CType is used rather than DirectCast; DirectCast would accept only a boxed
                    ' Single, while CType also converts other boxed numeric types.
                    Return CType(Me(Me.tableDPAnimals.a13Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a13' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' After AcceptChanges the value written here also becomes the original version, so
                ' RejectChanges can no longer restore what was there before.
                Me(Me.tableDPAnimals.a13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t14() As Single
            Get
                Try
                    ' Only the default version is read; the Original version, from before the last
                    ' AcceptChanges, needs the indexer with an explicit DataRowVersion.
                    Return CType(Me(Me.tableDPAnimals.t14Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't14' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' After this write on a loaded row, HasChanges on the dataset returns True until
                ' the changes are accepted or rejected.
                Me(Me.tableDPAnimals.t14Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Both accessors are Public, so code outside the dataset can read and overwrite this field
        ''' without restriction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a14() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a14Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' Wrapping keeps the thrown type uniform: reading an empty column through any
                    ' of these properties raises StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a14' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDPAnimals.a14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t15() As Single
            Get
                Try
                    ' A Double held by the caller compares unequal to the Single read here unless
                    ' both passed through Single: 0.1 differs from CDbl(0.1F).
                    Return CType(Me(Me.tableDPAnimals.t15Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't15' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The new value is visible to DataView filters and sorts on this column once the
                ' write completes, which can move the row within a view or drop it from one.
                Me(Me.tableDPAnimals.t15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a15() As Single
            Get
                Try
                    ' Errors set with SetColumnError do not block this read; the stored value is
                    ' returned whatever error text the column carries.
                    Return CType(Me(Me.tableDPAnimals.a15Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a15' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Writing a new value does not clear an error set earlier with SetColumnError on
                ' this column.
                Me(Me.tableDPAnimals.a15Column) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty field can be tested beforehand with IsNull on the untyped row and the same
        ''' DataColumn, which avoids the exception path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t16() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t16Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't16' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Single is a value type, so assigning a number read from another row copies it;
                ' later changes to that row do not reach this one.
                Me(Me.tableDPAnimals.t16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a16() As Single
            Get
                Try
                    ' In an open edit where this column was never changed, the proposed version
                    ' still holds the prior value, so an open edit alone does not make this read
                    ' throw.
                    Return CType(Me(Me.tableDPAnimals.a16Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a16' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The change events run synchronously, so a handler that throws aborts the
                ' assignment at this line in the caller's stack.
                Me(Me.tableDPAnimals.a16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t17() As Single
            Get
                Try
                    ' Each call goes back to tableDPAnimals for the column object; the row keeps
                    ' no cached copy of it.
                    Return CType(Me(Me.tableDPAnimals.t17Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't17' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' A value set here survives Copy of the dataset but not Clone, which copies the
                ' schema without data.
                Me(Me.tableDPAnimals.t17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a17() As Single
            Get
                Try
                    ' A value filled from a database NULL arrives as DBNull and throws here on the
                    ' first read, not during the fill.
                    Return CType(Me(Me.tableDPAnimals.a17Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a17' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' After the write, GetChanges on the dataset includes this row, so a later adapter
                ' Update picks up the new number.
                Me(Me.tableDPAnimals.a17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t18() As Single
            Get
                Try
                    ' Negative zero round trips unchanged: -0.0F reads back as -0.0F, which equals
                    ' 0.0F under the = operator.
                    Return CType(Me(Me.tableDPAnimals.t18Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't18' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' If a relation uses this column as a parent key, the write can cascade to child
                ' rows according to that constraint's UpdateRule.
                Me(Me.tableDPAnimals.t18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a18() As Single
            Get
                Try
                    ' After ReadXml with data that has no element for this column, the field stays
                    ' DBNull and this read throws.
                    Return CType(Me(Me.tableDPAnimals.a18Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a18' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' WriteXml writes the value assigned here in invariant form, for example 1.5,
                ' whatever decimal separator the machine uses.
                Me(Me.tableDPAnimals.a18Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter are independent: a failed read leaves the row untouched, and a
        ''' write is allowed even while reads would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t19() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t19Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't19' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Assigning a number to an empty field replaces DBNull, after which the getter
                ' returns that number instead of throwing.
                Me(Me.tableDPAnimals.t19Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a19() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a19Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' Since the property returns a value type, the caller cannot test the result
                    ' against Nothing; an empty field can only show up as this exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a19' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Integers widen to Single implicitly: a19 = 7 stores 7.0F, but large integers may
                ' round, so 16777217 is stored as 16777216.
                Me(Me.tableDPAnimals.a19Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t20() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t20Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't20' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The assignment takes effect at once, with no deferral; every reader of this row
                ' sees the new value as soon as this line returns.
                Me(Me.tableDPAnimals.t20Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a20() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a20Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' Passing e as InnerException keeps the original conversion message and stack
                    ' trace for debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a20' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' A row whose RowState is Added stays Added after this write; only rows loaded or
                ' accepted earlier move to Modified.
                Me(Me.tableDPAnimals.a20Column) = value
            End Set
        End Property

        ''' <summary>
        ''' This accessor has its own copy of the read, convert and rethrow logic; the accessors
        ''' share no helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t21() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t21Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't21' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDPAnimals.t21Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a21() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a21Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a21' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' A statement such as a21 = a21 + 1 works only when the field is already set,
                ' because the read on the right-hand side throws first on an empty field.
                Me(Me.tableDPAnimals.a21Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t22() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t22Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't22' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' DataTable supports concurrent reads only, so writes here from several threads
                ' need synchronization by the caller.
                Me(Me.tableDPAnimals.t22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a22() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a22Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a22' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' The value is passed ByVal, so a ColumnChanging handler that alters the proposed
                ' value never changes the caller's variable.
                Me(Me.tableDPAnimals.a22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t23() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t23Column), Single)
                Catch e As Global.System.InvalidCastException
                    ' The message always names table 'DPAnimals', because the text is fixed here
                    ' and does not follow a later change of TableName.
                    Throw New Global.System.Data.StrongTypingException("The value for column 't23' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDPAnimals.t23Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a23() As Single
            Get
                Try
                    ' The result is a copy of the stored number; changing the returned Single does
                    ' not change the row.
                    Return CType(Me(Me.tableDPAnimals.a23Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a23' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDPAnimals.a23Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t24() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t24Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't24' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Setting t24 and a24 one after another outside an edit raises two separate row
                ' changes; wrapping both in BeginEdit and EndEdit makes them one.
                Me(Me.tableDPAnimals.t24Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a24() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.a24Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a24' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Writing NaN stores a real value, so an IsNull test on this column then returns
                ' False even though the number is not a number.
                Me(Me.tableDPAnimals.a24Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property t25() As Single
            Get
                Try
                    Return CType(Me(Me.tableDPAnimals.t25Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't25' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDPAnimals.t25Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property a25() As Single
            Get
                Try
                    ' After a25 = 4.75F this returns exactly 4.75F, since 4.75 has an exact binary
                    ' form; 4.7F instead reads back as 4.69999980926514 when widened to Double.
                    Return CType(Me(Me.tableDPAnimals.a25Column), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a25' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' This write marks only this row as changed; other rows and tables in dsDPAnimals
                ' are untouched unless a relation cascades the change.
                Me(Me.tableDPAnimals.a25Column) = value
            End Set
        End Property

    End Class

End Class
