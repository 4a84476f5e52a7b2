/*
 * Clears the view info and painter of each layout item it visits.
 */
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Helpers {
	public class ViewInfoResetHelper : DevExpress.XtraLayout.Utils.BaseVisitor {
		public override void Visit(BaseLayoutItem item) {
			item.SetViewInfoAndPainter(null, null);
		}
	}
}
