Namespace ___zalroto
  <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
   Global.System.ComponentModel.ToolboxItem(true),  _
   Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _
      "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
   Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
  Partial Public NotInheritable Class TableAdapterManager
    Inherits Global.System.ComponentModel.Component

    Private _updateOrder As UpdateOrderOption

    Private _RecipeComponentsTableAdapter As RecipeComponentsTableAdapter

    Private _RecipeInstructionsTableAdapter As RecipeInstructionsTableAdapter

    Private _RecipesTableAdapter As RecipesTableAdapter

    Private _RecipeMeasuresTableAdapter As RecipeMeasuresTableAdapter

    Private _Pro_ProfileTableAdapter As Pro_ProfileTableAdapter

    Private _Pro_CustomTableAdapter As Pro_CustomTableAdapter

    Private _Pro_GUIDTableAdapter As Pro_GUIDTableAdapter

    Private _Pro_UserTableAdapter As Pro_UserTableAdapter

    Private _qmsp_danglesTableAdapter As qmsp_danglesTableAdapter

    Private _Pro_ManufacturersTableAdapter As Pro_ManufacturersTableAdapter

    Private _Pro_CommentsTableAdapter As Pro_CommentsTableAdapter

    Private _Pro_SupplyTemperatureTableAdapter As Pro_SupplyTemperatureTableAdapter

    Private _Pro_SharingTableAdapter As Pro_SharingTableAdapter

    Private _Pro_UsersTableAdapter As Pro_UsersTableAdapter

    Private _recipeComponentAllergensTableAdapter As TableAdapter

    Private _connectionIsUserSupplied As Boolean

    Private _connection As System.Data.IDbConnection

    Public Sub New()
      MyBase.New
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Private NotInheritable Class ChildFirstComparer
      Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

      Private _relation As Global.System.Data.DataRelation

      Private _sortOrder As Integer

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
      Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
        MyBase.New
        Me._relation = relation
        If childFirst Then
          Me._sortOrder = -1
        Else
          Me._sortOrder = 1
        End If
      End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Enum UpdateOrderOption

      UpdateInsertDelete = 1

      InsertUpdateDelete = 0
    End Enum

  End Class
End Namespace
