// SWFileVersion.cs -- contains the version number of the program
//
using System;

/// <summary>
/// Every member is a const string, so values are compiled into each referencing assembly; changing
/// one requires rebuilding those callers. The private constructor leaves no instances, making the
/// constants the only use.
/// </summary>
internal class SWFileVersion
{
    // Attributes (summary info displayed for a binary file on right-click)

    /// <summary>Company name displayed in the summary information for a binary file</summary>
    public const string Company = "SolidWorks";

    /// <summary>Summary information displayed for a binary file</summary>
    public const string Copyright = "Copyright © 2004-2019, DrariVia Corporation.  All rights reserved.";

    /// <summary>Summary information displayed for a binary file</summary>
    public const string Trademark = "DrariVia is a trademark of DrariVia Corporation";

    /// <summary>File version.</summary>
    public const string Version = "2020.1.0.0009";

    /// <summary>FileVersion property is a 64-bit number, 16 bits for each field.</summary>
	public const string Fileversion = "2020.1.0.0009";


    // Private Constructor - don't create an instance of this class
    private SWFileVersion() { }

}
