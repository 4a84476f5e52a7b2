using DevExpress.XtraLayout.Utils;
using System.Collections;
namespace DevExpress.XtraLayout.Helpers {
	internal class ParentsAndOwnersSetter: BaseVisitor {
		ILayoutControl Owner;
		public ParentsAndOwnersSetter(ILayoutControl owner) {
			Owner = owner;
		}
		public override void Visit(BaseLayoutItem item) {
			LayoutGroup group = item as LayoutGroup;
			TabbedGroup tabbedGroup = item as TabbedGroup;
			if(tabbedGroup != null) {
				tabbedGroup.Owner = Owner;
				// The pages take the tabbed group's parent group. A tabbed group that sits in no
				// group yet, such as a hidden one, leaves its pages' parent as it is.
				foreach(LayoutGroup page in tabbedGroup.TabPages) {
					page.SetTabbedGroupParent(tabbedGroup);
					if(tabbedGroup.Parent != null) page.Parent = tabbedGroup.Parent;
					page.Owner = Owner;
				}
			}
			if(group != null) {
				// Iterates over a copy, so setting Parent may change group.Items without breaking
				// the loop.
				ArrayList al = new ArrayList(group.Items);
				foreach(BaseLayoutItem child in al) {
					child.Parent = group;
					child.Owner = Owner;
				}
				// A tabbed group also passes this branch when it is a LayoutGroup.
				group.Owner = Owner;
			}
		}
	}
}
