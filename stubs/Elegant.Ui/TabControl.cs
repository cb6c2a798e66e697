// Stand-in for the Elegant.Ui library (not in the repository): tab controls.
namespace Elegant.Ui
{
	/// <summary>The side of a tab control its tabs sit on.</summary>
	public enum TabsPlacement
	{
		Top,
		Bottom,
		Left,
		Right,
	}
}
