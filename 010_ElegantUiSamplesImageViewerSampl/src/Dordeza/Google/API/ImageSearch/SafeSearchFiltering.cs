/*
 * Enumerates the safe-search filter levels an image search can request.
 */
namespace Dordeza.Google.API.ImageSearch {
	#region Public Enums

	public enum SafeSearchFiltering
	{
		Active,
		Moderate,
		Off
	}

	#endregion
}
