Public Class AEC_GRID
Inherits DataGridView
End Class
Public Class GARDENIA_GRID
Inherits AEC_GRID
End Class
Module Include_NYaita
Structure Yaita_Data
Dim x as Integer
End Structure
End Module
Module Include_Hroks
Structure Hroks_Data
Dim x as Integer
End Structure
End Module
