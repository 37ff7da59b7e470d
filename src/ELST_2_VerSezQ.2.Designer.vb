Partial Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    Friend WithEvents _vertexX34 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY33 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX33 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY32 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX32 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY31 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX31 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY30 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX30 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY29 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX29 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY28 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX28 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY27 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX27 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY26 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX26 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY25 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX25 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY24 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX24 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY23 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX23 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY22 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX22 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY21 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX21 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY20 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX20 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY19 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX19 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY18 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX18 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY17 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX17 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY16 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX16 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY15 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX15 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY14 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX14 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexY13 As BoxNumerico.BoxNumerico
    Friend WithEvents _vertexX13 As BoxNumerico.BoxNumerico

End Class
