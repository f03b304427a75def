/*
 * Exposes edition-specific display strings as read-only properties; three read from AppStrings,
 * while the edition identifier and help file name are fixed literals.
 */
namespace Localization
{
	internal static class AppEdition
	{
		public static string ApplicationName
		{
			get { return Localization.AppStrings.applicationName; }
		}

		public static string AboutString
		{
			get { return Localization.AppStrings.aboutString; }
		}

		public static string EditionName
		{
			get { return Localization.AppStrings.ixEditionName; }
		}
		
		/// <summary>
		/// Unlike EditionName, this returns a hard-coded value instead of an AppStrings entry.
		/// </summary>
		public static string EditionNameString
		{
			get { return "OnDemand"; }
		}

		public static string HelpFileName
		{
			get { return "DrariVia OnDemand.chm"; }
		}
	}
}
