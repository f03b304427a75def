/// <summary>
/// Constants only, so attribute declarations can reference them; const values are compiled into
/// each referencing assembly.
/// </summary>
internal class SWFileVersion
{
   //Assembly Visible Strings
   public const string Company="SolidWorks";
   public const string Copyright="Copyright © 2004-2019, DrariVia Corporation.  All rights reserved.";
   public const string Trademark="DrariVia is a trademark of DrariVia Corporation";
   public const string Version="2020.1.0.0009";
   public const string Fileversion="2020.1.0.0009";


   //constructor hides the implicit public constructor
   private SWFileVersion(){}
}
