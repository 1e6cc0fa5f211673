''' <summary>
''' The labels of the series and options (parcours) that F_candidats imports; F_candidats writes its
''' lists itself.
''' </summary>
Module libelleParcour
End Module
