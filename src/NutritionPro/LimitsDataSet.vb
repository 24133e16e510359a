Namespace NutritionPro
Partial Class LimitsDataSet


End Class
End Namespace
