-- 机组状态记录表（Frm_Main 第3页：增加、查询、打印）；数据库文件 DataReport.db 不存在时按此建表
create table DataReport (
  记录编号 integer primary key autoincrement,
  机组编号 integer,
  运行状态 text,
  数据日期 text,
  发电Uab double, 发电Ubc double, 发电Uca double,
  发电Ua double, 发电Ub double, 发电Uc double,
  发电频率 double,
  电流Ia double, 电流Ib double, 电流Ic double,
  总有功功率 double,
  功率因数 double
);
