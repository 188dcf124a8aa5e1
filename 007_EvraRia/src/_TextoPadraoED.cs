namespace EvraRia
{
    /// <summary>
    /// A standard text of the system: the code creates it by its ProgId "EvraRia.TextoPadraoED" and
    /// reads Texto; Titulo is the name a list shows for it (DisplayMember "titulo"). No file of the
    /// component holds it; the class that implements it is written outside this interop.
    /// </summary>
    public interface _TextoPadraoED
    {
        string Texto { get; set; }

        string Titulo { get; set; }
    }
}
