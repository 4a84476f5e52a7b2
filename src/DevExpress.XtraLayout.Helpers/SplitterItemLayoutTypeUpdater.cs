/*
 * Visits layout items and has each splitter item among them update its layout type; every other
 * kind of item is skipped.
 */
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Helpers {
	internal class SplitterItemLayoutTypeUpdater : BaseVisitor {
		ILayoutControl Owner;
		public SplitterItemLayoutTypeUpdater(ILayoutControl owner) {
			Owner = owner;
		}
		public override void Visit(BaseLayoutItem item) {
			SplitterItem splitterItem = item as SplitterItem;
			if(splitterItem != null) {
				splitterItem.UpdateLayoutType();
			}
		}
	}
}
