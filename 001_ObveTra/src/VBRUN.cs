namespace VBRUN
{
    /// <summary>
    /// Constants of the Visual Basic runtime objects library (msvbvm60) that the ObveTra and
    /// EvraRia interfaces name; no assembly or package supplies them, so they are declared here
    /// with the library's documented values.
    /// </summary>
    public enum AlignmentConstants
    {
        vbLeftJustify = 0,
        vbRightJustify = 1,
        vbCenter = 2
    }

    public enum ScaleModeConstants
    {
        vbUser = 0,
        vbTwips = 1,
        vbPoints = 2,
        vbPixels = 3,
        vbCharacters = 4,
        vbInches = 5,
        vbMillimeters = 6,
        vbCentimeters = 7,
        vbHimetric = 8,
        vbContainerPosition = 9,
        vbContainerSize = 10
    }

    public enum ScrollBarConstants
    {
        vbSBNone = 0,
        vbHorizontal = 1,
        vbVertical = 2,
        vbBoth = 3
    }
}
