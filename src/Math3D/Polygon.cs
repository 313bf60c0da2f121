using System;

namespace Math3D {
	/// <summary>
	/// Points are kept by reference; Transform changes the caller's Point3d objects in place.
	/// </summary>
	public class Polygon {
		private Point3d[]			points;

		public Polygon()
		{}

		/// <summary> Construct a new polygon given a set of points</summary>
		public Polygon(Point3d[] points) {
			this.points = points;
		}
		
		/// <summary> This method uses the angle sum algorithm to test if 
		/// the given point is inside this polygon. </summary>
		public bool IsInside(Point3d testPoint) {
			double angleSum = GetAngleSum(testPoint);
			// Compared with a small tolerance, since rounding in the acos sum rarely gives 2*pi
			// exactly for a point that is inside.
			if (Math.Abs(angleSum - 2 * Math.PI) < 1e-6)
				return true;
			else
				return false;
		}
		
		/// <summary> Sets the points of the polygon </summary>
		public void SetPoints(Point3d[] points) {
			this.points = points;
		}

		/// <summary> Get the points of this polygon </summary>
		public Point3d[] GetPoints() {
			return points;
		}

		/// <summary> Gets the mid point of the polygon </summary>
		/// <returns>Mid point of this polygon</returns>
		public Point3d GetCenter() {
			int n = points.Length;
			// Fewer than three points gives the origin, not their average.
			if (n < 3) return new Point3d();
			Point3d center = new Point3d();
			for (int i = 0; i < n; i++) {
				Point3d point = points[i];
				center.X += point.X;
				center.Y += point.Y;
				center.Z += point.Z;
			}

			center.X /= n;
			center.Y /= n;
			center.Z /= n;
			return center;
		}

		/// <summary> 
		/// Gets the triangles of this polygon. In the case where there are 
		/// only three points then use a special triangle contructor 
		/// </summary>
		/// <returns>A array of triangles</returns>
		public Triangle[] GetTriangles() {
			Triangle[] triangles;
			if (points.Length == 3) {
				Triangle tri = new Triangle(points[0], points[1], points[2]);
				triangles = new Triangle[1];
				triangles[0] = tri;
			}
			else {
				TwoEarTriangulate tri = new TwoEarTriangulate();
				Polygon pol = new Polygon(points);
				// Four or more points are split into triangles by ear clipping.
				triangles = tri.Triangulate(pol);
			}
			return triangles;
		}

		/// <summary> Transforms (translate, scale, rotate) this polygon  according
		/// to the given transformation </summary>
		public void Transform(transformation trans) {
			//
			// Calculate the transformation matrix
			//
			Matrix4 transMat = Matrix4.Identity();
			// consider rotation axes
			for (int k = 0; k < 4; k++) {
				// For each of the four pivots: move the pivot to the origin, rotate about z, then
				// y, then x, then move back.
				transMat.Translate(-trans.xAxis[k], -trans.yAxis[k], -trans.zAxis[k]);
				transMat *= Matrix4.rotate(0, 0, trans.zRot[k] * Math.PI/180); // Theta z
				transMat *= Matrix4.rotate(0, trans.yRot[k] * Math.PI/180, 0); // Theta y
				transMat *= Matrix4.rotate(trans.xRot[k] * Math.PI/180, 0, 0); // Theta x
				transMat.Translate(trans.xAxis[k], trans.yAxis[k], trans.zAxis[k]);
			}
			//
			transMat *= Matrix4.Scaling(new Vector3(trans.xScale, trans.yScale, trans.zScale));
			transMat.Translate(trans.xTrans, trans.yTrans, trans.zTrans);
			//
			// Transform all vertices in this polygon
			//
			for (int i = 0; i < points.Length; i++) {
				Vector4 oldPoint = new Vector4();
				oldPoint.X = points[i].X;
				oldPoint.Y = points[i].Y;
				oldPoint.Z = points[i].Z;
				// W = 1 so the translation part of the matrix takes effect.
				oldPoint.W = 1;
				oldPoint = transMat.Multiply(oldPoint);
				points[i].X = (float) oldPoint.X;
				points[i].Y = (float) oldPoint.Y;
				points[i].Z = (float) oldPoint.Z;
			}
		}

		/// <summary> This method uses the triangle intersection algorithm
		/// to test if any triangle in the polygon intersects any triangle
		/// in the other </summary>
		/// <returns>true if any triangle of this polygon 
		/// intersects any triangle of the other polygon, and false otherwise</returns>
		public bool IsIntersecting(Polygon other) {
			// Compares every triangle pair: for n and m triangles there are n*m tests, stopping at
			// the first hit. The other polygon is triangulated again on each outer pass.
			Triangle[] thisTriangles = GetTriangles();
			for (int i = 0; i < thisTriangles.Length; i ++) {
				Triangle thisTriangle = thisTriangles[i];
				
				Triangle[] otherTriangles = other.GetTriangles();
				for (int j = 0; j < otherTriangles.Length; j++) {
					Triangle otherTriangle = otherTriangles[j];

					if (thisTriangle.IsIntersecting(otherTriangle))
						return true;
				}
			}
			
			return false;
		}

		/// <summary> Test if a point is a vertex in this polygon </summary>
		public bool IsVertex(Point3d point) {
			// Compares by reference, so a different Point3d with equal coordinates does not count
			// as a vertex.
			foreach(Point3d p in points)
				if (p == point) return true;

			return false;
		}

		/// <summary> Returns the vertex type of the given point.
		/// This is done by looking at previous, this and next point,
		/// and determining there area. Negative area indicates convex and
		/// positive area indicates concave.
		/// zero area cannot occurs, since then we would not have a polygon...</summary>
		public PolygonType GetVertexType(Point3d vertex) {
			PolygonType vertexType = PolygonType.Unknown;
			if (IsVertex(vertex)) {
				Point3d point = vertex;
				Point3d prevPoint = GetPreviousPoint(vertex);
				Point3d nextPoint = GetNextPoint(vertex);
				//
				// Find the type of vertex
				//
				double vertexArea = PolygonArea(new Point3d[] 
					{ prevPoint, point, nextPoint });
				// Uses the sign of the area of the prev, this, next triangle in the XY plane. Zero
				// area stays Unknown.
				if (vertexArea < 0)
					vertexType = PolygonType.Convex;
				else if (vertexArea > 0)
					vertexType = PolygonType.Concave;
			}
			return vertexType;
		}

		/// <summary> Returns the previous point seen from point </summary>
		/// <param name="point">The given point</param>
		/// <returns>A empty point if point did not exists in polygon or 
		/// the request point</returns>
		public Point3d GetPreviousPoint(Point3d point) {
			int index = FindIndex(point);
			if (index < 0) return new Point3d();
			int n = points.Length;
			// Index 0 wraps to the last point, so the points act as a closed loop.
			if (index == 0)
				return points[n - 1];
			return points[index - 1];
		}

		/// <summary> Returns the next point seen from point </summary>
		/// <param name="point">The given point</param>
		/// <returns>A empty point if point did not exists in polygon or 
		/// the request point</returns>
		public Point3d GetNextPoint(Point3d point) {
			int index = FindIndex(point);
			if (index < 0) return new Point3d();
			int n = points.Length;
			if (index + 1 >= n) return points[0];
			return points[index + 1];
		}

		/// <summary> This method returns the angle sum from all the points
		/// to the test point.</summary>
		/// <param name="testPoint">The point to test inside.</param>
		/// <returns>The angle sum algorithm is used to calculate the sum
		/// of the angles from the testpoint to the points in the polygon. Thus
		/// if the sum is 2*pi then the testpoint is inside the polygon.
		/// Otherwise it is outside</returns>
		private double GetAngleSum(Point3d testPoint) {
			// use double precision
			Vector3 p = new Vector3(testPoint.X, testPoint.Y, testPoint.Z);
			int n = points.Length;
			double angle = 0;
			double cosTheta = 0;
			//
			// Calculate sum of angle from each point to the testpoint
			for (int i = 0; i < n; i++) {
				Vector3 v1 = new Vector3(points[i].X, points[i].Y, points[i].Z) - p;
				Vector3 v2 = new Vector3(points[(i + 1) % n].X, points[(i + 1) % n].Y,
					points[(i + 1) % n].Z) - p;
				//
				// Test to see if testpoint is one of more points in polygon
				if (v1.Length * v2.Length <= 0) 
					return 2 * Math.PI;
				// calculate angle
				double angleNumerator = v1.dotProduct(v2);
				double angleDenominator = v1.Length * v2.Length;
				cosTheta = angleNumerator / angleDenominator;
				angle += Math.Acos(cosTheta);
			}
			return angle;
		}

		/// <summary> Find the index to the given point.</summary>
		/// <returns>The index on the given point. -1 indicates that
		/// the point does not exist in this polygon.</returns>
		private int FindIndex(Point3d point) {
			for (int i = 0; i < points.Length; i++) {
				if (points[i] == point)
					return i;
			}

			return -1; // not found
		}

		/// <summary> Get the direction indicator if the input polygon </summary>
		/// <returns>unknown, clockwise or counter-clockwise </returns>
		public static PolygonDirection GetDirection(Point3d[] points) {
			int count = 0;
			int n = points.Length;
			if (n < 3) return PolygonDirection.Unknown;

			for (int i = 0; i < n; i++) {
				int j = (i + 1) % n;
				// find cross product for each edge and see if it is positive or negative
				Vector3 v1 = new Vector3(points[i]);
				Vector3 v2 = new Vector3(points[j]);
				// The sign of the cross product's z tells which way the edge turns about the origin.
				double crossLength = v2.crossProduct(v1).Z;
				if (crossLength > 0) count++;
				else count--;
			}
			//
			// Determine PolygonDirection from positive and negative cross-products
			if (count < 0) return PolygonDirection.CounterClockwise;
			if (count > 0) return PolygonDirection.Clockwise;
			return PolygonDirection.Unknown;
		}

		/// <summary> This method reverse the direction of the points array.
		/// E.g. if the input array was in anti-clockwise direction then
		/// the array is reversed to clockwise or vice versa.
		/// </summary> 
		public static void ReversePointDirection(Point3d[] points) {
			int n = points.Length;
			// make a backup copy
			Point3d[] temp = new Point3d[n];
			for (int i = 0; i < n; i++)
				temp[i] = points[i];
			// replace the elements with reverse order
			for (int i = 0; i < n; i++)
				points[i] = temp[n-1-i];
		}

		/// <summary> Returns the area of the polygon spanned by the given points </summary>
		public static double PolygonArea(Point3d[] points) {
			double area = 0;
			int n = points.Length;
			for (int i = 0; i < n; i++) {
				int iPlusOne = ((i + 1) % n);
				area += points[i].X * points[iPlusOne].Y;
				area -= points[i].Y * points[iPlusOne].X;
			}
			area /= 2;
			return area;
		}
	}
}
