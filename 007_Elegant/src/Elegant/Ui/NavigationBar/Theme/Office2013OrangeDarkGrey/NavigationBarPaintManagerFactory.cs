/*
 * Hands out one grouped bar paint manager and one items container paint manager per factory
 * instance, creating each on first read and returning that same instance afterwards. Dispose does
 * nothing, so the managers and their cached glyphs stay alive as long as the factory is
 * referenced.
 */
namespace Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey
{
	public class NavigationBarPaintManagerFactory : INavigationBarPaintManagerFactory
	{
		public IGroupedNavigationBarPaintManager GroupedNavigationBarPaintManager
		{
			get
			{
				if (_groupedNavigationBarPaintManager == null)
				{
					_groupedNavigationBarPaintManager = new GroupedNavigationBarPaintManager();
				}

				return _groupedNavigationBarPaintManager;
			}
		}

		public INavigationBarGroupItemsContainerPaintManager NavigationBarGroupItemsContainerPaintManager
		{
			get
			{
				if (_navigationBarGroupItemsContainerPaintManager == null)
				{
					_navigationBarGroupItemsContainerPaintManager = new NavigationBarGroupItemsContainerPaintManager();
				}

				return _navigationBarGroupItemsContainerPaintManager;
			}
		}

		public void Dispose()
		{
		}

		private GroupedNavigationBarPaintManager _groupedNavigationBarPaintManager;
		private INavigationBarGroupItemsContainerPaintManager _navigationBarGroupItemsContainerPaintManager;
	}
}
