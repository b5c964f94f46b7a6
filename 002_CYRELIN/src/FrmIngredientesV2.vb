Imports System.Data.SqlClient
''' <summary>
''' Must stay in namespace CYRELIN to merge with the designer partial.
''' </summary>
Public Class FrmIngredientesV2


End Class
