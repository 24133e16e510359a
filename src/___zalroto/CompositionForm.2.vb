' Declares fifty-two text-box column fields on a sealed Windows Forms form, one for each ordinal
' from first to fifty-second. Nothing here creates, configures or attaches the columns, so every
' field holds Nothing until other code assigns it. Each field is declared WithEvents, so a method
' whose Handles clause names one of these fields is wired to whatever column the field holds at
' that moment. Assigning a new column to a field unhooks those handlers from the old column and
' hooks them to the new one. Friend access lets any code in the same assembly read or replace
' these columns.
Namespace ___zalroto
    Partial Public NotInheritable Class CompositionForm
      Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' These are the first seven fields, first through seventh. The order in which fields are
        ''' declared has no effect at run time: a column's position in a grid follows the order it
        ''' is added in, or its DisplayIndex, not where its field sits.
        ''' </summary>
        Friend WithEvents ColumnFirst As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnSecond As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThird As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFourth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFifth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnSixth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnSeventh As System.Windows.Forms.DataGridViewTextBoxColumn

        ''' <summary>
        ''' The remaining forty-five fields, eighth through fifty-second, have the same type and
        ''' access as the seven above, for fifty-two in all. Any code that picks a column by its
        ''' ordinal name can only reach these fifty-two.
        ''' </summary>
        Friend WithEvents ColumnEighth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnNinth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnEleventh As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwelfth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFourteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFifteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnSixteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnSeventeenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnEighteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnNineteenth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentieth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyFirst As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentySecond As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyThird As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyFourth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyFifth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentySixth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentySeventh As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyEighth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnTwentyNinth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtieth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyFirst As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtySecond As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyThird As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyFourth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyFifth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtySixth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtySeventh As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyEighth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnThirtyNinth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortieth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyFirst As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortySecond As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyThird As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyFourth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyFifth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortySixth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortySeventh As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyEighth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFortyNinth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFiftieth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ColumnFiftyFirst As System.Windows.Forms.DataGridViewTextBoxColumn
        ''' <summary>
        ''' This is the last column field. A fifty-third column that handlers must reach through a
        ''' Handles clause would need its own WithEvents field of this type, because Handles can
        ''' only name WithEvents fields.
        ''' </summary>
        Friend WithEvents ColumnFiftySecond As System.Windows.Forms.DataGridViewTextBoxColumn
    End Class
End Namespace
