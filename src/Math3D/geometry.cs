/*
 * Tests whether two triangles in 3D intersect, and holds the parameters of a transform that
 * Polygon.Transform turns into a matrix. Triangle.IsIntersecting first rejects pairs where every
 * vertex of one triangle lies strictly on one side of the other's plane. It then projects both
 * triangles onto the line where their planes meet and checks whether the two intervals overlap.
 * When one triangle lies in the other's plane, it switches to a 2D test that drops the normal's
 * largest axis and checks edge crossings and containment. Polygon.IsIntersecting calls this for
 * every triangle pair it gets from triangulation.
 */
using System;

namespace Math3D
{
	/// <summary>
	/// Summary description for Triangle.
	/// </summary>
	public class Triangle
	{
		/// <summary>
		/// Vertices are kept by reference; GetPoints returns these same objects in a new array.
		/// </summary>
		private Point3d u0, u1, u2;

		public Triangle(Point3d u0, Point3d u1, Point3d u2)
		{
			this.u0 = u0;
			this.u1 = u1;
			this.u2 = u2;
		}

		public Point3d[] GetPoints()
		{
			Point3d[] points = new Point3d[3];
			points[0] = u0;
			points[1] = u1;
			points[2] = u2;

			return points;
		}
		
		public bool IsIntersecting(Triangle other)
		{
			Vector3 v0 = new Vector3(this.u0);
			Vector3 v1 = new Vector3(this.u1);
			Vector3 v2 = new Vector3(this.u2);

			Vector3 u0 = new Vector3(other.GetPoints()[0]);
			Vector3 u1 = new Vector3(other.GetPoints()[1]);
			Vector3 u2 = new Vector3(other.GetPoints()[2]);

			// compute plane equation of triangle(A0,B0,C0)
			Vector3 E1 = v1-v0, E2 = v2-v0;
			Vector3 N1 = E1.crossProduct(E2);
			float d1 = (float)(-1.0 * N1.dotProduct(v0));
			// plane equation 1: N1.X+d1=0

			// put U0,U1,U2 into plane equation 1 to compute signed distances to the plane
			float du0=(float)(N1.dotProduct(u0) + d1), du1=(float)(N1.dotProduct(u1) + d1), du2=(float)(N1.dotProduct(u2) + d1);

			// A product above zero means two vertices lie strictly on the same side; a distance of
			// exactly zero lets the test go on, so touching counts as possible contact.
			float du0du1=du0*du1, du0du2=du0*du2;	// same sign on all of them + not equal 0 ?
			if(du0du1 > 0 && du0du2 > 0) return false; // no intersection occurs


			// compute plane of triangle (U0,U1,U2)
			E1 = u1-u0;
			E2 = u2-u0;
			Vector3 N2 = E1.crossProduct(E2);
			float d2 = (float)(-1.0 * N2.dotProduct(u0));
			// plane eq. 2: N2.X+d2=0

			// put v0,v1,v2 into plane equation 2 to compute signed distances to the plane
			float dv0=(float)(N2.dotProduct(v0) + d2), dv1=(float)(N2.dotProduct(v1) + d2), dv2=(float)(N2.dotProduct(v2) + d2);

			float dv0dv1=dv0*dv1, dv0dv2=dv0*dv2;

			if(dv0dv1>0.0f && dv0dv2>0.0f) return false;	// no intersection occurs


			// compute direction of intersection line
			Vector3 D = N1.crossProduct(N2);

			// compute and index to the largest component of D
			float max = (float)System.Math.Abs(D.X);
			// Only the coordinate where D is largest is used as the position along the
			// intersection line, which keeps points in order and avoids a near-zero axis. E.g. D =
			// (1, -4, 2) gives index 1.
			int index = 0;
			float absY = (float)System.Math.Abs(D.Y);
			float absZ = (float)System.Math.Abs(D.Z);
			if(absY > max)
			{
				max = absY;
				index = 1;
			}
			if(absZ > max)
			{
				max = absZ;
				index = 2;
			}

			float vp0, vp1, vp2;
			float up0, up1, up2;
			float a = 0, b = 0 ,c = 0, x0 = 0, x1 = 0;
			float d = 0, e = 0, f = 0, y0 = 0, y1 = 0;

			vp0 = (float)v0[index];
			vp1 = (float)v1[index];
			vp2 = (float)v2[index];

			up0 = (float)u0[index];
			up1 = (float)u1[index];
			up2 = (float)u2[index];

			float xx, yy, xxyy, tmp;

			// Returns true only when all three distances of this triangle to the other plane are
			// zero, meaning the triangles are coplanar.
			bool coplanar = NewComputeIntervals(vp0, vp1, vp2, dv0, dv1, dv2, dv0dv1, dv0dv2, ref a, ref b,
				ref c, ref x0, ref x1);

			if(coplanar) 
			{
				return CoplanarTriTri(N1, v0, v1, v2, u0, u1, u2);
			}

			coplanar = NewComputeIntervals(up0, up1, up2, du0, du1, du2, du0du1, du0du2, ref d, ref e, ref f,
				ref y0, ref y1);

			if(coplanar)
			{
				return CoplanarTriTri(N1, v0, v1, v2, u0, u1, u2);
			}

			// Each interval end is a + b/x0 or a + c/x1; multiplying both ends of both intervals
			// by the product of all denominators, xx*yy, lets them be compared without division.
			// That product may be negative, so the swaps below restore ascending order.
			xx=x0*x1;
			yy=y0*y1;
			xxyy=xx*yy;

			float[] isect1 = new float[2];
			float[] isect2 = new float[2];

			tmp=a*xxyy;
			isect1[0]=tmp+b*x1*yy;
			isect1[1]=tmp+c*x0*yy;

			tmp=d*xxyy;
			isect2[0]=tmp+e*xx*y1;
			isect2[1]=tmp+f*xx*y0;

			float swap;

			if(isect1[0]>isect1[1])
			{
				swap=isect1[1];
				isect1[1]=isect1[0];
				isect1[0]=swap;
			}

			if(isect2[0]>isect2[1])
			{
				swap=isect2[1];
				isect2[1]=isect2[0];
				isect2[0]=swap;
			}

			// Disjoint intervals mean no contact; intervals that only touch at an end count as
			// intersecting.
			if(isect1[1]<isect2[0] || isect2[1]<isect1[0]) return false;

			return true;
		}

		/// <summary>
		/// Picks the vertex lying alone on one side of the other plane and returns its projection
		/// in a, with b, c, x0, x1 set so the two points where its edges cross the plane are a +
		/// b/x0 and a + c/x1. E.g. distances 1, 2, -1 make the third vertex the lone one: a = vp2,
		/// x0 = -2, x1 = -3.
		/// </summary>
		private bool NewComputeIntervals(float vp0, float vp1, float vp2, 
			float dv0, float dv1, float dv2,
			float dv0dv1, float dv0dv2,
			ref float a, ref float b, ref float c,
			ref float x0, ref float x1)
		{
			// The branches try, in turn, a lone v2, a lone v1, then v0 when v1 and v2 share a side
			// or v0 is off the plane, then any vertex still off the plane; with all three
			// distances zero none applies and true is returned.
			if(dv0dv1 > 0.0)
			{
				a=vp2; b=(vp0-vp2)*dv2; c=(vp1-vp2)*dv2; x0=dv2-dv0; x1=dv2-dv1;
				return false;
			}
			else if(dv0dv2 > 0.0)
			{
				a=vp1; b=(vp0-vp1)*dv1; c=(vp2-vp1)*dv1; x0=dv1-dv0; x1=dv1-dv2;
				return false;
			}
			else if(dv1*dv2 > 0.0 || dv0 != 0.0)
			{
				a=vp0; b=(vp1-vp0)*dv0; c=(vp2-vp0)*dv0; x0=dv0-dv1; x1=dv0-dv2;
				return false;
			}
			else if(dv1 != 0f)
			{
				a=vp1; b=(vp0-vp1)*dv1; c=(vp2-vp1)*dv1; x0=dv1-dv0; x1=dv1-dv2;
				return false;
			}
			else if(dv2 != 0f)
			{
				a=vp2; b=(vp0-vp2)*dv2; c=(vp1-vp2)*dv2; x0=dv2-dv0; x1=dv2-dv1;
				return false;
			}
			else
			{
				return true;
			}
		}

		/// <summary>
		/// Projects onto the two axes left after dropping the normal's largest component, so the
		/// projected triangles do not collapse. Every edge pair is tried for a crossing; if none
		/// crosses, one triangle may still lie wholly inside the other, which the two vertex checks
		/// catch.
		/// </summary>
		private bool CoplanarTriTri(Vector3 N0, Vector3 V0, Vector3 V1, Vector3 V2, Vector3 U0, Vector3 U1, Vector3 U2)
		{
			Vector3 A = new Vector3(Math.Abs(N0.X), Math.Abs(N0.Y), Math.Abs(N0.Z));
			int i0 = 0, i1 = 0;

			// E.g. a normal of (0, 0, 5) keeps x and y: i0 = 0, i1 = 1.
			if(A[0]>A[1])
			{
				if(A[0] > A[2])
				{
					i0=1;
					i1=2;
				}
				else
				{
					i0=0;
					i1=1;
				}
			}
			else
			{
				if(A[2] > A[1])
				{
					i0=0;
					i1=1;
				}
				else
				{
					i0=0;
					i1=2;
				}
			}
			
			if(EdgeAgainstTriEdges(V0,V1,U0,U1,U2,i0,i1))
				return true;
		
			if(EdgeAgainstTriEdges(V1,V2,U0,U1,U2,i0,i1))
				return true;
		
			if(EdgeAgainstTriEdges(V2,V0,U0,U1,U2,i0,i1))
				return true;
		
			if(PointInTri(V0,U0,U1,U2,i0,i1))
				return true;
		
			if(PointInTri(U0,V0,V1,V2,i0,i1))
				return true;

			return false;
		}

		private bool EdgeAgainstTriEdges(Vector3 V0, Vector3 V1, Vector3 U0, Vector3 U1, Vector3 U2, int i0, int i1)
		{
			float Ax = (float)(V1[i0] - V0[i0]);
			float Ay = (float)(V1[i1] - V0[i1]);

			if(EdgeEdgeTest(V0,U0,U1,Ax,Ay,i0,i1))
				return true;

			if(EdgeEdgeTest(V0,U1,U2,Ax,Ay,i0,i1))
				return true;
			if(EdgeEdgeTest(V0,U2,U0,Ax,Ay,i0,i1))
				return true;
			return false;
		}

		private bool PointInTri(Vector3 V0, Vector3 U0, Vector3 U1, Vector3 U2, int i0, int i1)
		{
			// Each pass builds the line through one edge of U as a*x + b*y + c = 0 and evaluates
			// it at V0; V0 is inside only when all three values share a strict sign, so a point
			// exactly on an edge is not counted here.
			float a = (float)(U1[i1] - U0[i1]);
			float b = -(float)(U1[i0] - U0[i0]);
			float c = -(float)(a*U0[i0] + b*U0[i1]);
			float d0, d1, d2;

			d0 = (float)(a*V0[i0] + b*V0[i1] + c);

			a = (float)(U2[i1]-U1[i1]);
			b = -(float)(U2[i0]-U1[i0]);
			c = -(float)(a*U1[i0]+b*U1[i1]);
			d1 = (float)(a*V0[i0]+b*V0[i1]+c);
	
			a = (float)(U0[i1]-U2[i1]);
			b = -(float)(U0[i0]-U2[i0]);
			c = -(float)(a*U2[i0]+b*U2[i1]);
			d2 = (float)(a*V0[i0]+b*V0[i1]+c);

			if(d0*d1>0f)
			{
				if(d0*d2>0f) return true;
			}
			return false;
		}

		/// <summary>
		/// Treats the edge from V0 along A and the segment U0 to U1 as two lines. f is their cross
		/// term and d and e are the numerators of the two crossing parameters; both must lie
		/// between 0 and f for the segments to meet. Comparing by the sign of f avoids division,
		/// and parallel edges give f = 0, so they never pass.
		/// </summary>
		private bool EdgeEdgeTest(Vector3 V0, Vector3 U0, Vector3 U1, float Ax, float Ay, int i0, int i1)
		{
			float Bx = (float)(U0[i0] - U1[i0]);
			float By = (float)(U0[i1] - U1[i1]);
			float Cx = (float)(V0[i0] - U0[i0]);
			float Cy = (float)(V0[i1] - U0[i1]);
			float f = Ay*Bx - Ax*By;
			float d = By*Cx - Bx*Cy;

			if((f>0 && d>=0 && d<=f) || (f<0 && d<=0 && d>=f))
			{
				float e=Ax*Cy-Ay*Cx;
				if(f>0)
				{
					if(e>=0 && e<=f)
						return true;
				}
				else
				{
					if(e<=0 && e>=f)
						return true;
				}
			}

			return false;
		}
	}

	/// <summary>
	/// Polygon.Transform applies each of the four rotation stages about its pivot, then the scale,
	/// then the translation.
	/// </summary>
	public class transformation
	{
		public float 	xTrans,
						yTrans,
						zTrans,
						xScale,
						yScale,
						zScale;
		/// <summary>
		/// Angles in degrees for four rotation stages; stage k turns about the point given by the
		/// matching xAxis, yAxis and zAxis entries, applying z, then y, then x.
		/// </summary>
		public float[]	xRot,
						yRot,
						zRot;
		public float[]	xAxis,
						yAxis,
						zAxis;
		public float	transparency;
		public int		remoteID;

		/// <summary>
		/// The defaults give an identity transform: no shift, unit scale, and zero angles and
		/// pivots.
		/// </summary>
		public transformation()
		{
			xTrans = 0;
			yTrans = 0;
			zTrans = 0;
			xScale = 1;
			yScale = 1;
			zScale = 1;
			xRot = new float[4];
			yRot = new float[4];
			zRot = new float[4];
			xAxis = new float[4];
			yAxis = new float[4];
			zAxis = new float[4];
			xRot[0] = 0;
			yRot[0] = 0;
			zRot[0] = 0;
			xRot[1] = 0;
			yRot[1] = 0;
			zRot[1] = 0;
			xRot[2] = 0;
			yRot[2] = 0;
			zRot[2] = 0;
			xRot[3] = 0;
			yRot[3] = 0;
			zRot[3] = 0;
			xAxis[0] = 0;
			yAxis[0] = 0;
			zAxis[0] = 0;
			xAxis[1] = 0;
			yAxis[1] = 0;
			zAxis[1] = 0;
			xAxis[2] = 0;
			yAxis[2] = 0;
			zAxis[2] = 0;
			xAxis[3] = 0;
			yAxis[3] = 0;
			zAxis[3] = 0;
			transparency = 0;
			remoteID = -1;
		}

		/// <summary>
		/// Allocates new arrays and copies each entry, so changing the copy's angles or pivots
		/// leaves the source untouched.
		/// </summary>
		public transformation(transformation trans)
		{
			xTrans = trans.xTrans;
			yTrans = trans.yTrans;
			zTrans = trans.zTrans;
			xScale = trans.xScale;
			yScale = trans.yScale;
			zScale = trans.zScale;
			xRot = new float[4];
			yRot = new float[4];
			zRot = new float[4];
			xAxis = new float[4];
			yAxis = new float[4];
			zAxis = new float[4];
			xRot[0] = trans.xRot[0];
			yRot[0] = trans.yRot[0];
			zRot[0] = trans.zRot[0];
			xRot[1] = trans.xRot[1];
			yRot[1] = trans.yRot[1];
			zRot[1] = trans.zRot[1];
			xRot[2] = trans.xRot[2];
			yRot[2] = trans.yRot[2];
			zRot[2] = trans.zRot[2];
			xRot[3] = trans.xRot[3];
			yRot[3] = trans.yRot[3];
			zRot[3] = trans.zRot[3];
			xAxis[0] = trans.xAxis[0];
			yAxis[0] = trans.yAxis[0];
			zAxis[0] = trans.zAxis[0];
			xAxis[1] = trans.xAxis[1];
			yAxis[1] = trans.yAxis[1];
			zAxis[1] = trans.zAxis[1];
			xAxis[2] = trans.xAxis[2];
			yAxis[2] = trans.yAxis[2];
			zAxis[2] = trans.zAxis[2];
			xAxis[3] = trans.xAxis[3];
			yAxis[3] = trans.yAxis[3];
			zAxis[3] = trans.zAxis[3];
			transparency = trans.transparency;
			remoteID = trans.remoteID;
		}
	}
}
