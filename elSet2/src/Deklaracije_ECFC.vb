''' <summary>
''' Declares a module that holds no members of its own.
''' </summary>
Module Deklaracije_ECFC

End Module
