''' <summary>
''' État partagé de l'animation des titres de FrmBank et FrmCheckBook.
''' </summary>
Module TitleAnimation

    ''' <summary>
    ''' Angle (en degrés) du dégradé du titre : chaque tic du minuteur l'augmente de 1.
    ''' </summary>
    Public TitleAngle As Integer

End Module
